Public Class settingpassword

End Class
