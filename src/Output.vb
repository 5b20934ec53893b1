''' <summary>
''' Window class whose TextBox1 the tests read the built block from.
''' </summary>
Public Class Output
End Class
