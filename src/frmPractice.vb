''' <summary>
''' Declares a public class; this code gives it no members.
''' </summary>
Public Class frmPractice

End Class
