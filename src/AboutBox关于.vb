''' <summary>
''' Help > About. Language_rs sets the logo and the version text after applying this form's
''' resources.
''' </summary>
Public Class AboutBox关于

End Class
