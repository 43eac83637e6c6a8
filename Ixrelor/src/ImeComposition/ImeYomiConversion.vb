Namespace ImeComposition
    ''' <summary>
    ''' Form1 declares a field of this type (yomiConv) and never creates or calls it.
    ''' </summary>
    Public Class ImeYomiConversion
    End Class
End Namespace
