Public Class fmCommProgress

    ''' <summary>
    ''' Adds a status line and moves the progress bar to the percent given.
    ''' </summary>
    Public Sub UpdateProgress(ByVal Text As String, ByVal Percent As Integer)
        txtProgress.AppendText(Text & vbCrLf)
        ProgressBar1.Value = Percent
        Me.Refresh()
    End Sub

    Public Function GetText() As String
        Return txtProgress.Text
    End Function
End Class
