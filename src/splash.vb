Namespace QC_Monitor_VB
    ''' <summary>
    ''' The tests expect this form as the main form, with a background image.
    ''' </summary>
    Public Class splash

    End Class
End Namespace
