Partial Class salereportwholsale

    Sub billinfo()
        ' This report has no user/time labels and its rows carry no user or time cells, so there
        ' is nothing for the bill info to show here.
    End Sub

End Class
