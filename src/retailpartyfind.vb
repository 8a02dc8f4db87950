''' <summary>
''' Party finder: the POS screens hand it the party table to show and say in Label30 which screen asked.
''' </summary>
Public Class retailpartyfind

End Class
