''' <summary>
''' Declares a public class that defines no members of its own here.
''' </summary>
Public Class FrmAutoCal

End Class
