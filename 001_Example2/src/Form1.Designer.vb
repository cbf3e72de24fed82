<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBoxLognormalMean = New System.Windows.Forms.TextBox()
        Me.TextBoxLognormalStdDev = New System.Windows.Forms.TextBox()
        Me.ButtonSimulate = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TextBoxNormalMean = New System.Windows.Forms.TextBox()
        Me.TextBoxNormalStdDev = New System.Windows.Forms.TextBox()
        Me.TextBoxNormalMin = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TextBoxTriangularMin = New System.Windows.Forms.TextBox()
        Me.TextBoxTriangularML = New System.Windows.Forms.TextBox()
        Me.TextBoxTriangularMax = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TextBoxTotalMean = New System.Windows.Forms.TextBox()
        Me.TextBoxTotalStdDev = New System.Windows.Forms.TextBox()
        Me.PictureBoxOutputHistogram = New System.Windows.Forms.PictureBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBoxNumMonths = New System.Windows.Forms.TextBox()
        Me.PictureBoxSummaryGraph = New System.Windows.Forms.PictureBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        CType(Me.PictureBoxOutputHistogram, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxSummaryGraph, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 101)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(193, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "PRICE PARAMETERS (LOGNORMAL)"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(25, 127)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(34, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Mean"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(84, 127)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(46, 13)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Std Dev"
        '
        'TextBoxLognormalMean
        '
        Me.TextBoxLognormalMean.Location = New System.Drawing.Point(15, 153)
        Me.TextBoxLognormalMean.Name = "TextBoxLognormalMean"
        Me.TextBoxLognormalMean.Size = New System.Drawing.Size(54, 20)
        Me.TextBoxLognormalMean.TabIndex = 2
        Me.TextBoxLognormalMean.Text = "15"
        '
        'TextBoxLognormalStdDev
        '
        Me.TextBoxLognormalStdDev.Location = New System.Drawing.Point(86, 153)
        Me.TextBoxLognormalStdDev.Name = "TextBoxLognormalStdDev"
        Me.TextBoxLognormalStdDev.Size = New System.Drawing.Size(54, 20)
        Me.TextBoxLognormalStdDev.TabIndex = 2
        Me.TextBoxLognormalStdDev.Text = "3"
        '
        'ButtonSimulate
        '
        Me.ButtonSimulate.Location = New System.Drawing.Point(429, 22)
        Me.ButtonSimulate.Name = "ButtonSimulate"
        Me.ButtonSimulate.Size = New System.Drawing.Size(204, 64)
        Me.ButtonSimulate.TabIndex = 3
        Me.ButtonSimulate.Text = "Simulate"
        Me.ButtonSimulate.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(26, 348)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(101, 13)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "Mean 1st Month (%)"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(133, 348)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(63, 13)
        Me.Label14.TabIndex = 1
        Me.Label14.Text = "Std Dev (%)"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(217, 348)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(41, 13)
        Me.Label15.TabIndex = 1
        Me.Label15.Text = "Min (%)"
        '
        'TextBoxNormalMean
        '
        Me.TextBoxNormalMean.Location = New System.Drawing.Point(26, 374)
        Me.TextBoxNormalMean.Name = "TextBoxNormalMean"
        Me.TextBoxNormalMean.Size = New System.Drawing.Size(54, 20)
        Me.TextBoxNormalMean.TabIndex = 2
        Me.TextBoxNormalMean.Text = "5"
        '
        'TextBoxNormalStdDev
        '
        Me.TextBoxNormalStdDev.Location = New System.Drawing.Point(135, 374)
        Me.TextBoxNormalStdDev.Name = "TextBoxNormalStdDev"
        Me.TextBoxNormalStdDev.Size = New System.Drawing.Size(54, 20)
        Me.TextBoxNormalStdDev.TabIndex = 2
        Me.TextBoxNormalStdDev.Text = "1.5"
        '
        'TextBoxNormalMin
        '
        Me.TextBoxNormalMin.Location = New System.Drawing.Point(209, 374)
        Me.TextBoxNormalMin.Name = "TextBoxNormalMin"
        Me.TextBoxNormalMin.Size = New System.Drawing.Size(54, 20)
        Me.TextBoxNormalMin.TabIndex = 2
        Me.TextBoxNormalMin.Text = "1"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(27, 230)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(24, 13)
        Me.Label18.TabIndex = 1
        Me.Label18.Text = "Min"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(86, 230)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(22, 13)
        Me.Label22.TabIndex = 1
        Me.Label22.Text = "ML"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(170, 230)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(27, 13)
        Me.Label23.TabIndex = 1
        Me.Label23.Text = "Max"
        '
        'TextBoxTriangularMin
        '
        Me.TextBoxTriangularMin.Location = New System.Drawing.Point(17, 256)
        Me.TextBoxTriangularMin.Name = "TextBoxTriangularMin"
        Me.TextBoxTriangularMin.Size = New System.Drawing.Size(54, 20)
        Me.TextBoxTriangularMin.TabIndex = 2
        Me.TextBoxTriangularMin.Text = "1200"
        '
        'TextBoxTriangularML
        '
        Me.TextBoxTriangularML.Location = New System.Drawing.Point(88, 256)
        Me.TextBoxTriangularML.Name = "TextBoxTriangularML"
        Me.TextBoxTriangularML.Size = New System.Drawing.Size(54, 20)
        Me.TextBoxTriangularML.TabIndex = 2
        Me.TextBoxTriangularML.Text = "1500"
        '
        'TextBoxTriangularMax
        '
        Me.TextBoxTriangularMax.Location = New System.Drawing.Point(153, 256)
        Me.TextBoxTriangularMax.Name = "TextBoxTriangularMax"
        Me.TextBoxTriangularMax.Size = New System.Drawing.Size(54, 20)
        Me.TextBoxTriangularMax.TabIndex = 2
        Me.TextBoxTriangularMax.Text = "2000"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(304, 95)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(67, 13)
        Me.Label26.TabIndex = 1
        Me.Label26.Text = "Total - Mean"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(304, 121)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(104, 13)
        Me.Label27.TabIndex = 1
        Me.Label27.Text = "Total - Std Deviation"
        '
        'TextBoxTotalMean
        '
        Me.TextBoxTotalMean.Location = New System.Drawing.Point(477, 92)
        Me.TextBoxTotalMean.Name = "TextBoxTotalMean"
        Me.TextBoxTotalMean.ReadOnly = True
        Me.TextBoxTotalMean.Size = New System.Drawing.Size(156, 20)
        Me.TextBoxTotalMean.TabIndex = 2
        '
        'TextBoxTotalStdDev
        '
        Me.TextBoxTotalStdDev.Location = New System.Drawing.Point(477, 118)
        Me.TextBoxTotalStdDev.Name = "TextBoxTotalStdDev"
        Me.TextBoxTotalStdDev.ReadOnly = True
        Me.TextBoxTotalStdDev.Size = New System.Drawing.Size(156, 20)
        Me.TextBoxTotalStdDev.TabIndex = 2
        '
        'PictureBoxOutputHistogram
        '
        Me.PictureBoxOutputHistogram.Location = New System.Drawing.Point(295, 152)
        Me.PictureBoxOutputHistogram.Name = "PictureBoxOutputHistogram"
        Me.PictureBoxOutputHistogram.Size = New System.Drawing.Size(278, 242)
        Me.PictureBoxOutputHistogram.TabIndex = 4
        Me.PictureBoxOutputHistogram.TabStop = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(10, 321)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(195, 13)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "INFLATION PARAMETERS (NORMAL)"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 206)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(218, 13)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "QUANTITY PARAMETERS (TRIANGULAR)"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 22)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(94, 13)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "Number of Months"
        '
        'TextBoxNumMonths
        '
        Me.TextBoxNumMonths.Location = New System.Drawing.Point(136, 19)
        Me.TextBoxNumMonths.Name = "TextBoxNumMonths"
        Me.TextBoxNumMonths.Size = New System.Drawing.Size(101, 20)
        Me.TextBoxNumMonths.TabIndex = 2
        Me.TextBoxNumMonths.Text = "12"
        '
        'PictureBoxSummaryGraph
        '
        Me.PictureBoxSummaryGraph.Location = New System.Drawing.Point(583, 152)
        Me.PictureBoxSummaryGraph.Name = "PictureBoxSummaryGraph"
        Me.PictureBoxSummaryGraph.Size = New System.Drawing.Size(278, 242)
        Me.PictureBoxSummaryGraph.TabIndex = 4
        Me.PictureBoxSummaryGraph.TabStop = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(361, 407)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(111, 13)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Histogram of the Total"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(638, 407)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(167, 13)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Summary Graph for Output Range"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(873, 514)
        Me.Controls.Add(Me.PictureBoxSummaryGraph)
        Me.Controls.Add(Me.PictureBoxOutputHistogram)
        Me.Controls.Add(Me.ButtonSimulate)
        Me.Controls.Add(Me.TextBoxTotalStdDev)
        Me.Controls.Add(Me.TextBoxNumMonths)
        Me.Controls.Add(Me.TextBoxTotalMean)
        Me.Controls.Add(Me.TextBoxTriangularMax)
        Me.Controls.Add(Me.TextBoxNormalMin)
        Me.Controls.Add(Me.TextBoxTriangularML)
        Me.Controls.Add(Me.TextBoxNormalStdDev)
        Me.Controls.Add(Me.TextBoxLognormalStdDev)
        Me.Controls.Add(Me.TextBoxTriangularMin)
        Me.Controls.Add(Me.TextBoxNormalMean)
        Me.Controls.Add(Me.TextBoxLognormalMean)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Form1"
        Me.Text = "Example 2"
        CType(Me.PictureBoxOutputHistogram, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxSummaryGraph, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBoxLognormalMean As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxLognormalStdDev As System.Windows.Forms.TextBox
    Friend WithEvents ButtonSimulate As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TextBoxNormalMean As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNormalStdDev As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNormalMin As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents TextBoxTriangularMin As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxTriangularML As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxTriangularMax As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents TextBoxTotalMean As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxTotalStdDev As System.Windows.Forms.TextBox
    Friend WithEvents PictureBoxOutputHistogram As System.Windows.Forms.PictureBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBoxNumMonths As System.Windows.Forms.TextBox
    Friend WithEvents PictureBoxSummaryGraph As System.Windows.Forms.PictureBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label

End Class
