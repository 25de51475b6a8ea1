' Mono's Windows Forms is not safe to drive from two threads at once.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class MainFormTests

    ''' <summary>
    ''' The subclass reaches the protected OnCreateMainForm, so the test gets the application's
    ''' startup form without calling Run.
    ''' </summary>
    Private Class Startup
        Inherits Global.CourseBias.Views.My.MyApplication

        Public Function CreateMainForm() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    <Fact>
    Public Sub StartupFormShowsOnePanelForEachLineOfTheDataFile()
        Dim path As String = IO.Path.GetTempFileName()
        ' The blank line between the two records must be skipped, which is why exactly two panels
        ' are expected.
        File.WriteAllText(path, "1,120,30,18,48,25.0,15.0,40.0" & vbCrLf & vbCrLf & "2,118,22,20,42,18.6,16.9,35.6" & vbCrLf)
        ' A file URI lets WebClient read the temp file, and it must be set before Show raises
        ' Load.
        Global.CourseBias.Views.My.Settings.DataURL = New Uri(path).AbsoluteUri
        Using form As Form = New Startup().CreateMainForm()
            form.Show()
            Dim panels As BiasPanel() = form.Controls.OfType(Of BiasPanel)().OrderBy(Function(p) p.Top).ToArray()
            Assert.Equal(2, panels.Length)
            ' Once sorted by Top, the first panel must end at or before the start of the second,
            ' so the rows do not overlap.
            Assert.True(panels(0).Bottom <= panels(1).Top)
            Dim second As BiasPanel = panels(1)
            Assert.Equal({"2", "118", "22", "20", "42", "18.6", "16.9", "35.6"},
                         {second.NumberLabel.Text, second.TotalLabel.Text, second.SenkoCountLabel.Text, second.SashiCountLabel.Text,
                          second.TotalCountLabel.Text, second.SenkoPercentLabel.Text, second.SashiPercentLabel.Text, second.TotalPercentLabel.Text})
            Assert.Equal("1", panels(0).NumberLabel.Text)
        End Using
        File.Delete(path)
    End Sub

End Class
