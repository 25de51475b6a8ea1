Public Class MainForm

    ''' <summary>
    ''' Downloads the course-bias data from My.Settings.DataURL and shows one BiasPanel a line,
    ''' top to bottom, with the line's comma-separated values in its eight labels.
    ''' </summary>
    Private Sub MainForm_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Dim data As String
        Using client As New WebClient
            data = client.DownloadString(My.Settings.DataURL)
        End Using
        For Each line As String In data.Split(New String() {vbCrLf, vbLf}, StringSplitOptions.RemoveEmptyEntries)
            Dim values() As String = line.Split(","c)
            Dim panel As New BiasPanel
            panel.NumberLabel.Text = values(0)
            panel.TotalLabel.Text = values(1)
            panel.SenkoCountLabel.Text = values(2)
            panel.SashiCountLabel.Text = values(3)
            panel.TotalCountLabel.Text = values(4)
            panel.SenkoPercentLabel.Text = values(5)
            panel.SashiPercentLabel.Text = values(6)
            panel.TotalPercentLabel.Text = values(7)
            panel.Top = Controls.Count * panel.Height
            Controls.Add(panel)
        Next
    End Sub

End Class
