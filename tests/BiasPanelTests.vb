''' <summary>
''' Checks, through two xUnit facts, that BiasPanel's label-colour properties and ClearText act on
''' all eight labels. Each fact builds and disposes its own panel. AllLabels gathers those labels
''' into one array, so both facts loop over the same set.
''' </summary>
Public Class BiasPanelTests

    Private Shared Function AllLabels(ByVal panel As BiasPanel) As Label()
        Return New Label() {panel.NumberLabel, panel.TotalLabel, panel.SenkoCountLabel, panel.SashiCountLabel,
                            panel.TotalCountLabel, panel.SenkoPercentLabel, panel.SashiPercentLabel, panel.TotalPercentLabel}
    End Function

    <Fact>
    Public Sub LabelColoursReachEveryLabelAndReadBackFromNumberLabel()
        Using panel As New BiasPanel
            panel.LabelBackColor = Color.Navy
            panel.LabelForeColor = Color.Yellow
            For Each label As Label In AllLabels(panel)
                Assert.Equal(Color.Navy, label.BackColor)
                Assert.Equal(Color.Yellow, label.ForeColor)
            Next
            ' Changing only NumberLabel and then reading the panel's properties shows that the
            ' getters report NumberLabel's colours.
            panel.NumberLabel.BackColor = Color.Red
            panel.NumberLabel.ForeColor = Color.Green
            Assert.Equal(Color.Red, panel.LabelBackColor)
            Assert.Equal(Color.Green, panel.LabelForeColor)
        End Using
    End Sub

    <Fact>
    Public Sub ClearTextEmptiesEveryLabelAndKeepsColours()
        Using panel As New BiasPanel
            panel.LabelBackColor = Color.Navy
            For Each label As Label In AllLabels(panel)
                label.Text = "9"
            Next
            ' The back colour set earlier must survive, so ClearText is expected to change only
            ' the text.
            panel.ClearText()
            For Each label As Label In AllLabels(panel)
                Assert.Equal("", label.Text)
                Assert.Equal(Color.Navy, label.BackColor)
            Next
        End Using
    End Sub

End Class
