Public Class itemnameimportm2click

End Class
