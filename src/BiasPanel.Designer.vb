Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.ComponentModel
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BiasPanel
    Inherits System.Windows.Forms.UserControl

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム コンポーネント デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム コンポーネント デザイナーで必要です。
    'Windows フォーム コンポーネント デザイナーを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.NumberLabel = New System.Windows.Forms.Label
        Me.SenkoCountLabel = New System.Windows.Forms.Label
        Me.SashiCountLabel = New System.Windows.Forms.Label
        Me.TotalCountLabel = New System.Windows.Forms.Label
        Me.TotalPercentLabel = New System.Windows.Forms.Label
        Me.SashiPercentLabel = New System.Windows.Forms.Label
        Me.SenkoPercentLabel = New System.Windows.Forms.Label
        Me.TotalLabel = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'NumberLabel
        '
        Me.NumberLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.NumberLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumberLabel.Location = New System.Drawing.Point(3, 1)
        Me.NumberLabel.Name = "no"
        Me.NumberLabel.Size = New System.Drawing.Size(21, 16)
        Me.NumberLabel.TabIndex = 0
        Me.NumberLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SenkoCountLabel
        '
        Me.SenkoCountLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SenkoCountLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SenkoCountLabel.Location = New System.Drawing.Point(77, 1)
        Me.SenkoCountLabel.Name = "numSenko"
        Me.SenkoCountLabel.Size = New System.Drawing.Size(51, 16)
        Me.SenkoCountLabel.TabIndex = 8
        Me.SenkoCountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SashiCountLabel
        '
        Me.SashiCountLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SashiCountLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SashiCountLabel.Location = New System.Drawing.Point(128, 1)
        Me.SashiCountLabel.Name = "numSashi"
        Me.SashiCountLabel.Size = New System.Drawing.Size(51, 16)
        Me.SashiCountLabel.TabIndex = 9
        Me.SashiCountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TotalCountLabel
        '
        Me.TotalCountLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TotalCountLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TotalCountLabel.Location = New System.Drawing.Point(179, 1)
        Me.TotalCountLabel.Name = "numTotal"
        Me.TotalCountLabel.Size = New System.Drawing.Size(51, 16)
        Me.TotalCountLabel.TabIndex = 10
        Me.TotalCountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TotalPercentLabel
        '
        Me.TotalPercentLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TotalPercentLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TotalPercentLabel.Location = New System.Drawing.Point(334, 1)
        Me.TotalPercentLabel.Name = "perTotal"
        Me.TotalPercentLabel.Size = New System.Drawing.Size(51, 16)
        Me.TotalPercentLabel.TabIndex = 14
        Me.TotalPercentLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SashiPercentLabel
        '
        Me.SashiPercentLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SashiPercentLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SashiPercentLabel.Location = New System.Drawing.Point(283, 1)
        Me.SashiPercentLabel.Name = "perSashi"
        Me.SashiPercentLabel.Size = New System.Drawing.Size(51, 16)
        Me.SashiPercentLabel.TabIndex = 13
        Me.SashiPercentLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SenkoPercentLabel
        '
        Me.SenkoPercentLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SenkoPercentLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SenkoPercentLabel.Location = New System.Drawing.Point(232, 1)
        Me.SenkoPercentLabel.Name = "perSenko"
        Me.SenkoPercentLabel.Size = New System.Drawing.Size(51, 16)
        Me.SenkoPercentLabel.TabIndex = 12
        Me.SenkoPercentLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TotalLabel
        '
        Me.TotalLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TotalLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TotalLabel.Location = New System.Drawing.Point(24, 1)
        Me.TotalLabel.Name = "total"
        Me.TotalLabel.Size = New System.Drawing.Size(51, 16)
        Me.TotalLabel.TabIndex = 11
        Me.TotalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblData
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TotalPercentLabel)
        Me.Controls.Add(Me.SashiPercentLabel)
        Me.Controls.Add(Me.SenkoPercentLabel)
        Me.Controls.Add(Me.TotalLabel)
        Me.Controls.Add(Me.TotalCountLabel)
        Me.Controls.Add(Me.SashiCountLabel)
        Me.Controls.Add(Me.SenkoCountLabel)
        Me.Controls.Add(Me.NumberLabel)
        Me.Name = "lblData"
        Me.Size = New System.Drawing.Size(387, 17)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents NumberLabel As System.Windows.Forms.Label
    Friend WithEvents SenkoCountLabel As System.Windows.Forms.Label
    Friend WithEvents SashiCountLabel As System.Windows.Forms.Label
    Friend WithEvents TotalCountLabel As System.Windows.Forms.Label
    Friend WithEvents TotalPercentLabel As System.Windows.Forms.Label
    Friend WithEvents SashiPercentLabel As System.Windows.Forms.Label
    Friend WithEvents SenkoPercentLabel As System.Windows.Forms.Label
    Friend WithEvents TotalLabel As System.Windows.Forms.Label

End Class
