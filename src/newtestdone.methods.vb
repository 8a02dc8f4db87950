Partial Public Class newtestdone

    ''' <summary>
    ''' Hides the special-report heading boxes until a test with sub-parameters is loaded.
    ''' </summary>
    Sub showhide()
        Label14.Hide()
        Label15L.Hide()
        txttestsplreport.Hide()
    End Sub

    ''' <summary>
    ''' With no result rows left only the special report prints; testreportprint adds the blank
    ''' row it needs and prints the special grid.
    ''' </summary>
    Sub printspecial()
        testreportprint()
    End Sub

End Class
