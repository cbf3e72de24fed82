<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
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
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Price11 = New System.Windows.Forms.TextBox()
        Me.Price12 = New System.Windows.Forms.TextBox()
        Me.Price13 = New System.Windows.Forms.TextBox()
        Me.Price14 = New System.Windows.Forms.TextBox()
        Me.Price21 = New System.Windows.Forms.TextBox()
        Me.Price22 = New System.Windows.Forms.TextBox()
        Me.Price23 = New System.Windows.Forms.TextBox()
        Me.Price24 = New System.Windows.Forms.TextBox()
        Me.Price31 = New System.Windows.Forms.TextBox()
        Me.Price32 = New System.Windows.Forms.TextBox()
        Me.Price33 = New System.Windows.Forms.TextBox()
        Me.Price34 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ButtonSimulate = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Cost11 = New System.Windows.Forms.TextBox()
        Me.Cost12 = New System.Windows.Forms.TextBox()
        Me.Cost21 = New System.Windows.Forms.TextBox()
        Me.Cost13 = New System.Windows.Forms.TextBox()
        Me.Cost31 = New System.Windows.Forms.TextBox()
        Me.Cost22 = New System.Windows.Forms.TextBox()
        Me.Cost14 = New System.Windows.Forms.TextBox()
        Me.Cost32 = New System.Windows.Forms.TextBox()
        Me.Cost23 = New System.Windows.Forms.TextBox()
        Me.Cost24 = New System.Windows.Forms.TextBox()
        Me.Cost33 = New System.Windows.Forms.TextBox()
        Me.Cost34 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.amt11 = New System.Windows.Forms.TextBox()
        Me.amt12 = New System.Windows.Forms.TextBox()
        Me.amt21 = New System.Windows.Forms.TextBox()
        Me.amt13 = New System.Windows.Forms.TextBox()
        Me.amt31 = New System.Windows.Forms.TextBox()
        Me.amt22 = New System.Windows.Forms.TextBox()
        Me.amt32 = New System.Windows.Forms.TextBox()
        Me.amt23 = New System.Windows.Forms.TextBox()
        Me.amt33 = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.LowerPercentile = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.UpperPercentile = New System.Windows.Forms.TextBox()
        Me.PictureBoxGraph = New System.Windows.Forms.PictureBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TextBoxTotalProfitMean = New System.Windows.Forms.TextBox()
        Me.TextBoxTotalProfitStdDev = New System.Windows.Forms.TextBox()
        CType(Me.PictureBoxGraph, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 31)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(193, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "PRICE PARAMETERS (LOGNORMAL)"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(96, 57)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(34, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Mean"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(155, 57)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(46, 13)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Std Dev"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(239, 57)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(24, 13)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Min"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(309, 57)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(27, 13)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "Max"
        '
        'Price11
        '
        Me.Price11.Location = New System.Drawing.Point(86, 83)
        Me.Price11.Name = "Price11"
        Me.Price11.Size = New System.Drawing.Size(54, 20)
        Me.Price11.TabIndex = 2
        Me.Price11.Text = "100"
        '
        'Price12
        '
        Me.Price12.Location = New System.Drawing.Point(157, 83)
        Me.Price12.Name = "Price12"
        Me.Price12.Size = New System.Drawing.Size(54, 20)
        Me.Price12.TabIndex = 2
        Me.Price12.Text = "4"
        '
        'Price13
        '
        Me.Price13.Location = New System.Drawing.Point(222, 83)
        Me.Price13.Name = "Price13"
        Me.Price13.Size = New System.Drawing.Size(54, 20)
        Me.Price13.TabIndex = 2
        Me.Price13.Text = "94"
        '
        'Price14
        '
        Me.Price14.Location = New System.Drawing.Point(292, 83)
        Me.Price14.Name = "Price14"
        Me.Price14.Size = New System.Drawing.Size(54, 20)
        Me.Price14.TabIndex = 2
        Me.Price14.Text = "110"
        '
        'Price21
        '
        Me.Price21.Location = New System.Drawing.Point(86, 109)
        Me.Price21.Name = "Price21"
        Me.Price21.Size = New System.Drawing.Size(54, 20)
        Me.Price21.TabIndex = 2
        Me.Price21.Text = "50"
        '
        'Price22
        '
        Me.Price22.Location = New System.Drawing.Point(157, 109)
        Me.Price22.Name = "Price22"
        Me.Price22.Size = New System.Drawing.Size(54, 20)
        Me.Price22.TabIndex = 2
        Me.Price22.Text = "2"
        '
        'Price23
        '
        Me.Price23.Location = New System.Drawing.Point(222, 109)
        Me.Price23.Name = "Price23"
        Me.Price23.Size = New System.Drawing.Size(54, 20)
        Me.Price23.TabIndex = 2
        Me.Price23.Text = "46"
        '
        'Price24
        '
        Me.Price24.Location = New System.Drawing.Point(292, 109)
        Me.Price24.Name = "Price24"
        Me.Price24.Size = New System.Drawing.Size(54, 20)
        Me.Price24.TabIndex = 2
        Me.Price24.Text = "55"
        '
        'Price31
        '
        Me.Price31.Location = New System.Drawing.Point(86, 135)
        Me.Price31.Name = "Price31"
        Me.Price31.Size = New System.Drawing.Size(54, 20)
        Me.Price31.TabIndex = 2
        Me.Price31.Text = "100"
        '
        'Price32
        '
        Me.Price32.Location = New System.Drawing.Point(157, 135)
        Me.Price32.Name = "Price32"
        Me.Price32.Size = New System.Drawing.Size(54, 20)
        Me.Price32.TabIndex = 2
        Me.Price32.Text = "8"
        '
        'Price33
        '
        Me.Price33.Location = New System.Drawing.Point(222, 135)
        Me.Price33.Name = "Price33"
        Me.Price33.Size = New System.Drawing.Size(54, 20)
        Me.Price33.TabIndex = 2
        Me.Price33.Text = "90"
        '
        'Price34
        '
        Me.Price34.Location = New System.Drawing.Point(292, 135)
        Me.Price34.Name = "Price34"
        Me.Price34.Size = New System.Drawing.Size(54, 20)
        Me.Price34.TabIndex = 2
        Me.Price34.Text = "125"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 90)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(50, 13)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Region 1"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 116)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(50, 13)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "Region 2"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 142)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(50, 13)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "Region 3"
        '
        'ButtonSimulate
        '
        Me.ButtonSimulate.Location = New System.Drawing.Point(500, 31)
        Me.ButtonSimulate.Name = "ButtonSimulate"
        Me.ButtonSimulate.Size = New System.Drawing.Size(204, 64)
        Me.ButtonSimulate.TabIndex = 3
        Me.ButtonSimulate.Text = "Simulate"
        Me.ButtonSimulate.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(12, 173)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(168, 13)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "COST PARAMETERS (NORMAL)"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(96, 196)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(34, 13)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "Mean"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(12, 229)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(50, 13)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "Region 1"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(12, 255)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(50, 13)
        Me.Label12.TabIndex = 1
        Me.Label12.Text = "Region 2"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(12, 281)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(50, 13)
        Me.Label13.TabIndex = 1
        Me.Label13.Text = "Region 3"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(155, 196)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(46, 13)
        Me.Label14.TabIndex = 1
        Me.Label14.Text = "Std Dev"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(239, 196)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(24, 13)
        Me.Label15.TabIndex = 1
        Me.Label15.Text = "Min"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(309, 196)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(27, 13)
        Me.Label16.TabIndex = 1
        Me.Label16.Text = "Max"
        '
        'Cost11
        '
        Me.Cost11.Location = New System.Drawing.Point(86, 222)
        Me.Cost11.Name = "Cost11"
        Me.Cost11.Size = New System.Drawing.Size(54, 20)
        Me.Cost11.TabIndex = 2
        Me.Cost11.Text = "90"
        '
        'Cost12
        '
        Me.Cost12.Location = New System.Drawing.Point(157, 222)
        Me.Cost12.Name = "Cost12"
        Me.Cost12.Size = New System.Drawing.Size(54, 20)
        Me.Cost12.TabIndex = 2
        Me.Cost12.Text = "3"
        '
        'Cost21
        '
        Me.Cost21.Location = New System.Drawing.Point(86, 248)
        Me.Cost21.Name = "Cost21"
        Me.Cost21.Size = New System.Drawing.Size(54, 20)
        Me.Cost21.TabIndex = 2
        Me.Cost21.Text = "46"
        '
        'Cost13
        '
        Me.Cost13.Location = New System.Drawing.Point(222, 222)
        Me.Cost13.Name = "Cost13"
        Me.Cost13.Size = New System.Drawing.Size(54, 20)
        Me.Cost13.TabIndex = 2
        Me.Cost13.Text = "85"
        '
        'Cost31
        '
        Me.Cost31.Location = New System.Drawing.Point(86, 274)
        Me.Cost31.Name = "Cost31"
        Me.Cost31.Size = New System.Drawing.Size(54, 20)
        Me.Cost31.TabIndex = 2
        Me.Cost31.Text = "95"
        '
        'Cost22
        '
        Me.Cost22.Location = New System.Drawing.Point(157, 248)
        Me.Cost22.Name = "Cost22"
        Me.Cost22.Size = New System.Drawing.Size(54, 20)
        Me.Cost22.TabIndex = 2
        Me.Cost22.Text = "1"
        '
        'Cost14
        '
        Me.Cost14.Location = New System.Drawing.Point(292, 222)
        Me.Cost14.Name = "Cost14"
        Me.Cost14.Size = New System.Drawing.Size(54, 20)
        Me.Cost14.TabIndex = 2
        Me.Cost14.Text = "95"
        '
        'Cost32
        '
        Me.Cost32.Location = New System.Drawing.Point(157, 274)
        Me.Cost32.Name = "Cost32"
        Me.Cost32.Size = New System.Drawing.Size(54, 20)
        Me.Cost32.TabIndex = 2
        Me.Cost32.Text = "2"
        '
        'Cost23
        '
        Me.Cost23.Location = New System.Drawing.Point(222, 248)
        Me.Cost23.Name = "Cost23"
        Me.Cost23.Size = New System.Drawing.Size(54, 20)
        Me.Cost23.TabIndex = 2
        Me.Cost23.Text = "43"
        '
        'Cost24
        '
        Me.Cost24.Location = New System.Drawing.Point(292, 248)
        Me.Cost24.Name = "Cost24"
        Me.Cost24.Size = New System.Drawing.Size(54, 20)
        Me.Cost24.TabIndex = 2
        Me.Cost24.Text = "49"
        '
        'Cost33
        '
        Me.Cost33.Location = New System.Drawing.Point(222, 274)
        Me.Cost33.Name = "Cost33"
        Me.Cost33.Size = New System.Drawing.Size(54, 20)
        Me.Cost33.TabIndex = 2
        Me.Cost33.Text = "91"
        '
        'Cost34
        '
        Me.Cost34.Location = New System.Drawing.Point(292, 274)
        Me.Cost34.Name = "Cost34"
        Me.Cost34.Size = New System.Drawing.Size(54, 20)
        Me.Cost34.TabIndex = 2
        Me.Cost34.Text = "100"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(12, 309)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(288, 13)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "AMT SOLD PARAMETERS (TRIANGULAR AND TRIGEN)"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(96, 332)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(24, 13)
        Me.Label18.TabIndex = 1
        Me.Label18.Text = "Min"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(12, 365)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(50, 13)
        Me.Label19.TabIndex = 1
        Me.Label19.Text = "Region 1"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(12, 391)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(50, 13)
        Me.Label20.TabIndex = 1
        Me.Label20.Text = "Region 2"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(12, 417)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(50, 13)
        Me.Label21.TabIndex = 1
        Me.Label21.Text = "Region 3"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(155, 332)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(22, 13)
        Me.Label22.TabIndex = 1
        Me.Label22.Text = "ML"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(239, 332)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(27, 13)
        Me.Label23.TabIndex = 1
        Me.Label23.Text = "Max"
        '
        'amt11
        '
        Me.amt11.Location = New System.Drawing.Point(86, 358)
        Me.amt11.Name = "amt11"
        Me.amt11.Size = New System.Drawing.Size(54, 20)
        Me.amt11.TabIndex = 2
        Me.amt11.Text = "800000"
        '
        'amt12
        '
        Me.amt12.Location = New System.Drawing.Point(157, 358)
        Me.amt12.Name = "amt12"
        Me.amt12.Size = New System.Drawing.Size(54, 20)
        Me.amt12.TabIndex = 2
        Me.amt12.Text = "1000000"
        '
        'amt21
        '
        Me.amt21.Location = New System.Drawing.Point(86, 384)
        Me.amt21.Name = "amt21"
        Me.amt21.Size = New System.Drawing.Size(54, 20)
        Me.amt21.TabIndex = 2
        Me.amt21.Text = "340000"
        '
        'amt13
        '
        Me.amt13.Location = New System.Drawing.Point(222, 358)
        Me.amt13.Name = "amt13"
        Me.amt13.Size = New System.Drawing.Size(54, 20)
        Me.amt13.TabIndex = 2
        Me.amt13.Text = "1150000"
        '
        'amt31
        '
        Me.amt31.Location = New System.Drawing.Point(86, 410)
        Me.amt31.Name = "amt31"
        Me.amt31.Size = New System.Drawing.Size(54, 20)
        Me.amt31.TabIndex = 2
        Me.amt31.Text = "900000"
        '
        'amt22
        '
        Me.amt22.Location = New System.Drawing.Point(157, 384)
        Me.amt22.Name = "amt22"
        Me.amt22.Size = New System.Drawing.Size(54, 20)
        Me.amt22.TabIndex = 2
        Me.amt22.Text = "400000"
        '
        'amt32
        '
        Me.amt32.Location = New System.Drawing.Point(157, 410)
        Me.amt32.Name = "amt32"
        Me.amt32.Size = New System.Drawing.Size(54, 20)
        Me.amt32.TabIndex = 2
        Me.amt32.Text = "1000000"
        '
        'amt23
        '
        Me.amt23.Location = New System.Drawing.Point(222, 384)
        Me.amt23.Name = "amt23"
        Me.amt23.Size = New System.Drawing.Size(54, 20)
        Me.amt23.TabIndex = 2
        Me.amt23.Text = "450000"
        '
        'amt33
        '
        Me.amt33.Location = New System.Drawing.Point(222, 410)
        Me.amt33.Name = "amt33"
        Me.amt33.Size = New System.Drawing.Size(54, 20)
        Me.amt33.TabIndex = 2
        Me.amt33.Text = "1100000"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(49, 447)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(132, 13)
        Me.Label24.TabIndex = 1
        Me.Label24.Text = "Region 3 Lower Percentile"
        '
        'LowerPercentile
        '
        Me.LowerPercentile.Location = New System.Drawing.Point(222, 444)
        Me.LowerPercentile.Name = "LowerPercentile"
        Me.LowerPercentile.Size = New System.Drawing.Size(54, 20)
        Me.LowerPercentile.TabIndex = 2
        Me.LowerPercentile.Text = "5"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(49, 473)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(132, 13)
        Me.Label25.TabIndex = 1
        Me.Label25.Text = "Region 3 Upper Percentile"
        '
        'UpperPercentile
        '
        Me.UpperPercentile.Location = New System.Drawing.Point(222, 470)
        Me.UpperPercentile.Name = "UpperPercentile"
        Me.UpperPercentile.Size = New System.Drawing.Size(54, 20)
        Me.UpperPercentile.TabIndex = 2
        Me.UpperPercentile.Text = "90"
        '
        'PictureBoxGraph
        '
        Me.PictureBoxGraph.Location = New System.Drawing.Point(366, 161)
        Me.PictureBoxGraph.Name = "PictureBoxGraph"
        Me.PictureBoxGraph.Size = New System.Drawing.Size(368, 325)
        Me.PictureBoxGraph.TabIndex = 4
        Me.PictureBoxGraph.TabStop = False
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(375, 104)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(94, 13)
        Me.Label26.TabIndex = 1
        Me.Label26.Text = "Total Profit - Mean"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(375, 130)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(131, 13)
        Me.Label27.TabIndex = 1
        Me.Label27.Text = "Total Profit - Std Deviation"
        '
        'TextBoxTotalProfitMean
        '
        Me.TextBoxTotalProfitMean.Location = New System.Drawing.Point(548, 101)
        Me.TextBoxTotalProfitMean.Name = "TextBoxTotalProfitMean"
        Me.TextBoxTotalProfitMean.ReadOnly = True
        Me.TextBoxTotalProfitMean.Size = New System.Drawing.Size(156, 20)
        Me.TextBoxTotalProfitMean.TabIndex = 2
        '
        'TextBoxTotalProfitStdDev
        '
        Me.TextBoxTotalProfitStdDev.Location = New System.Drawing.Point(548, 127)
        Me.TextBoxTotalProfitStdDev.Name = "TextBoxTotalProfitStdDev"
        Me.TextBoxTotalProfitStdDev.ReadOnly = True
        Me.TextBoxTotalProfitStdDev.Size = New System.Drawing.Size(156, 20)
        Me.TextBoxTotalProfitStdDev.TabIndex = 2
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(746, 514)
        Me.Controls.Add(Me.PictureBoxGraph)
        Me.Controls.Add(Me.ButtonSimulate)
        Me.Controls.Add(Me.Cost34)
        Me.Controls.Add(Me.Price34)
        Me.Controls.Add(Me.amt33)
        Me.Controls.Add(Me.Cost33)
        Me.Controls.Add(Me.Price33)
        Me.Controls.Add(Me.Cost24)
        Me.Controls.Add(Me.Price24)
        Me.Controls.Add(Me.amt23)
        Me.Controls.Add(Me.Cost23)
        Me.Controls.Add(Me.Price23)
        Me.Controls.Add(Me.amt32)
        Me.Controls.Add(Me.Cost32)
        Me.Controls.Add(Me.Price32)
        Me.Controls.Add(Me.Cost14)
        Me.Controls.Add(Me.Price14)
        Me.Controls.Add(Me.amt22)
        Me.Controls.Add(Me.Cost22)
        Me.Controls.Add(Me.Price22)
        Me.Controls.Add(Me.TextBoxTotalProfitStdDev)
        Me.Controls.Add(Me.UpperPercentile)
        Me.Controls.Add(Me.TextBoxTotalProfitMean)
        Me.Controls.Add(Me.LowerPercentile)
        Me.Controls.Add(Me.amt31)
        Me.Controls.Add(Me.Cost31)
        Me.Controls.Add(Me.Price31)
        Me.Controls.Add(Me.amt13)
        Me.Controls.Add(Me.Cost13)
        Me.Controls.Add(Me.Price13)
        Me.Controls.Add(Me.amt21)
        Me.Controls.Add(Me.Cost21)
        Me.Controls.Add(Me.Price21)
        Me.Controls.Add(Me.amt12)
        Me.Controls.Add(Me.Cost12)
        Me.Controls.Add(Me.Price12)
        Me.Controls.Add(Me.amt11)
        Me.Controls.Add(Me.Cost11)
        Me.Controls.Add(Me.Price11)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Form1"
        Me.Text = "Example 1 with Correlation"
        CType(Me.PictureBoxGraph, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Price11 As System.Windows.Forms.TextBox
    Friend WithEvents Price12 As System.Windows.Forms.TextBox
    Friend WithEvents Price13 As System.Windows.Forms.TextBox
    Friend WithEvents Price14 As System.Windows.Forms.TextBox
    Friend WithEvents Price21 As System.Windows.Forms.TextBox
    Friend WithEvents Price22 As System.Windows.Forms.TextBox
    Friend WithEvents Price23 As System.Windows.Forms.TextBox
    Friend WithEvents Price24 As System.Windows.Forms.TextBox
    Friend WithEvents Price31 As System.Windows.Forms.TextBox
    Friend WithEvents Price32 As System.Windows.Forms.TextBox
    Friend WithEvents Price33 As System.Windows.Forms.TextBox
    Friend WithEvents Price34 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ButtonSimulate As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Cost11 As System.Windows.Forms.TextBox
    Friend WithEvents Cost12 As System.Windows.Forms.TextBox
    Friend WithEvents Cost21 As System.Windows.Forms.TextBox
    Friend WithEvents Cost13 As System.Windows.Forms.TextBox
    Friend WithEvents Cost31 As System.Windows.Forms.TextBox
    Friend WithEvents Cost22 As System.Windows.Forms.TextBox
    Friend WithEvents Cost14 As System.Windows.Forms.TextBox
    Friend WithEvents Cost32 As System.Windows.Forms.TextBox
    Friend WithEvents Cost23 As System.Windows.Forms.TextBox
    Friend WithEvents Cost24 As System.Windows.Forms.TextBox
    Friend WithEvents Cost33 As System.Windows.Forms.TextBox
    Friend WithEvents Cost34 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents amt11 As System.Windows.Forms.TextBox
    Friend WithEvents amt12 As System.Windows.Forms.TextBox
    Friend WithEvents amt21 As System.Windows.Forms.TextBox
    Friend WithEvents amt13 As System.Windows.Forms.TextBox
    Friend WithEvents amt31 As System.Windows.Forms.TextBox
    Friend WithEvents amt22 As System.Windows.Forms.TextBox
    Friend WithEvents amt32 As System.Windows.Forms.TextBox
    Friend WithEvents amt23 As System.Windows.Forms.TextBox
    Friend WithEvents amt33 As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents LowerPercentile As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents UpperPercentile As System.Windows.Forms.TextBox
    Friend WithEvents PictureBoxGraph As System.Windows.Forms.PictureBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents TextBoxTotalProfitMean As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxTotalProfitStdDev As System.Windows.Forms.TextBox

End Class
