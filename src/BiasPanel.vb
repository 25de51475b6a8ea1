' Lets callers treat eight labels as one unit: NumberLabel, TotalLabel and the Senko, Sashi and
' Total count and percent labels. Callers can recolor all eight together or blank their text in
' one call.
Imports System.Drawing
Imports System.Drawing.Drawing2D
Public Class BiasPanel


    ''' <summary>
    ''' The getter reads only NumberLabel, so it matches the other seven only while their back
    ''' colors are changed through this setter.
    ''' </summary>
    Public Property LabelBackColor() As Color
        Get
            Return NumberLabel.BackColor
        End Get
        Set(ByVal Value As Color)
            NumberLabel.BackColor = Value
            TotalLabel.BackColor = Value
            SenkoCountLabel.BackColor = Value
            SashiCountLabel.BackColor = Value
            TotalCountLabel.BackColor = Value
            SenkoPercentLabel.BackColor = Value
            SashiPercentLabel.BackColor = Value
            TotalPercentLabel.BackColor = Value
        End Set
    End Property
    ''' <summary>
    ''' As with LabelBackColor, the getter reports NumberLabel alone and the setter writes the same
    ''' color to all eight labels.
    ''' </summary>
    Public Property LabelForeColor() As Color
        Get
            Return NumberLabel.ForeColor
        End Get
        Set(ByVal Value As Color)
            NumberLabel.ForeColor = Value
            TotalLabel.ForeColor = Value
            SenkoCountLabel.ForeColor = Value
            SashiCountLabel.ForeColor = Value
            TotalCountLabel.ForeColor = Value
            SenkoPercentLabel.ForeColor = Value
            SashiPercentLabel.ForeColor = Value
            TotalPercentLabel.ForeColor = Value
        End Set
    End Property
    ''' <summary>
    ''' This clears text only, leaving the colors set through the two properties in place.
    ''' </summary>
    Public Sub ClearText()
        NumberLabel.Text = ""
        TotalLabel.Text = ""
        SenkoCountLabel.Text = ""
        SashiCountLabel.Text = ""
        TotalCountLabel.Text = ""
        SenkoPercentLabel.Text = ""
        SashiPercentLabel.Text = ""
        TotalPercentLabel.Text = ""
    End Sub

End Class
