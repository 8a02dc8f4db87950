Public Class medicalfitnesshospital

End Class
