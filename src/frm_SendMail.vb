''' <summary>
''' Declares the form's class and adds no members or handlers to it.
''' </summary>
Public Class frm_SendMail

End Class
