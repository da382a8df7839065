''' <summary>
''' Adds no members here; the tests use its Label1, TextBox1 and visibility.
''' </summary>
Public Class QwertyPortrait

End Class
