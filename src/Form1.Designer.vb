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
        Me.components = New System.ComponentModel.Container()
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.txtXA = New System.Windows.Forms.TextBox()
        Me.txtYA = New System.Windows.Forms.TextBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.BindingSourceA = New System.Windows.Forms.BindingSource(Me.components)
        Me.ListBoxA = New System.Windows.Forms.ListBox()
        Me.txtIndexA = New System.Windows.Forms.TextBox()
        Me.txt_valeur1CA = New System.Windows.Forms.TextBox()
        Me.txt_valeur2CA = New System.Windows.Forms.TextBox()
        Me.txt_valeur10CA = New System.Windows.Forms.TextBox()
        Me.txt_valeur9CA = New System.Windows.Forms.TextBox()
        Me.txt_valeur8CA = New System.Windows.Forms.TextBox()
        Me.txt_valeur7CA = New System.Windows.Forms.TextBox()
        Me.txt_valeur6CA = New System.Windows.Forms.TextBox()
        Me.txt_valeur5CA = New System.Windows.Forms.TextBox()
        Me.txt_valeur4CA = New System.Windows.Forms.TextBox()
        Me.txt_valeur3CA = New System.Windows.Forms.TextBox()
        Me.ParaH3_CA = New System.Windows.Forms.TextBox()
        Me.ParaH4_CA = New System.Windows.Forms.TextBox()
        Me.ParaH5_CA = New System.Windows.Forms.TextBox()
        Me.ParaH6_CA = New System.Windows.Forms.TextBox()
        Me.ParaH7_CA = New System.Windows.Forms.TextBox()
        Me.ParaH8_CA = New System.Windows.Forms.TextBox()
        Me.ParaH9_CA = New System.Windows.Forms.TextBox()
        Me.ParaH10_CA = New System.Windows.Forms.TextBox()
        Me.ParaH1_CA = New System.Windows.Forms.TextBox()
        Me.Timer_recup_graph = New System.Windows.Forms.Timer(Me.components)
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ParaH2_CA = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ListBoxB = New System.Windows.Forms.ListBox()
        Me.txtIndexB = New System.Windows.Forms.TextBox()
        Me.txtXB = New System.Windows.Forms.TextBox()
        Me.txtYB = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ParaH2_CB = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ParaH3_CB = New System.Windows.Forms.TextBox()
        Me.ParaH4_CB = New System.Windows.Forms.TextBox()
        Me.ParaH5_CB = New System.Windows.Forms.TextBox()
        Me.ParaH6_CB = New System.Windows.Forms.TextBox()
        Me.ParaH7_CB = New System.Windows.Forms.TextBox()
        Me.ParaH8_CB = New System.Windows.Forms.TextBox()
        Me.ParaH9_CB = New System.Windows.Forms.TextBox()
        Me.ParaH10_CB = New System.Windows.Forms.TextBox()
        Me.ParaH1_CB = New System.Windows.Forms.TextBox()
        Me.txt_valeur3CB = New System.Windows.Forms.TextBox()
        Me.txt_valeur4CB = New System.Windows.Forms.TextBox()
        Me.txt_valeur5CB = New System.Windows.Forms.TextBox()
        Me.txt_valeur6CB = New System.Windows.Forms.TextBox()
        Me.txt_valeur7CB = New System.Windows.Forms.TextBox()
        Me.txt_valeur8CB = New System.Windows.Forms.TextBox()
        Me.txt_valeur9CB = New System.Windows.Forms.TextBox()
        Me.txt_valeur10CB = New System.Windows.Forms.TextBox()
        Me.txt_valeur2CB = New System.Windows.Forms.TextBox()
        Me.txt_valeur1CB = New System.Windows.Forms.TextBox()
        Me.BindingSourceB = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label_Canal = New System.Windows.Forms.Label()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceA, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.BindingSourceB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Chart1
        '
        Me.Chart1.BackColor = System.Drawing.Color.DimGray
        ChartArea1.AxisX.Interval = 1.0R
        ChartArea1.AxisX.IsLabelAutoFit = False
        ChartArea1.AxisX.LabelStyle.Font = New System.Drawing.Font("Tw Cen MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea1.AxisX.LabelStyle.ForeColor = System.Drawing.Color.White
        ChartArea1.AxisX.LineColor = System.Drawing.Color.White
        ChartArea1.AxisX.MajorGrid.IntervalType = System.Windows.Forms.DataVisualization.Charting.DateTimeIntervalType.Auto
        ChartArea1.AxisX.MajorTickMark.IntervalType = System.Windows.Forms.DataVisualization.Charting.DateTimeIntervalType.Auto
        ChartArea1.AxisX.Maximum = 24.0R
        ChartArea1.AxisX.Minimum = 0.0R
        ChartArea1.AxisX.ScaleBreakStyle.LineColor = System.Drawing.Color.White
        ChartArea1.AxisX.TitleForeColor = System.Drawing.Color.White
        ChartArea1.AxisX2.LineColor = System.Drawing.Color.White
        ChartArea1.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea1.AxisY.IsLabelAutoFit = False
        ChartArea1.AxisY.LabelStyle.Font = New System.Drawing.Font("Tw Cen MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea1.AxisY.LabelStyle.ForeColor = System.Drawing.Color.White
        ChartArea1.AxisY.LineColor = System.Drawing.Color.White
        ChartArea1.AxisY.Maximum = 4095.0R
        ChartArea1.AxisY.Minimum = 0.0R
        ChartArea1.AxisY.TitleForeColor = System.Drawing.Color.White
        ChartArea1.AxisY2.LineColor = System.Drawing.Color.White
        ChartArea1.BackColor = System.Drawing.Color.DimGray
        ChartArea1.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.TopBottom
        ChartArea1.BackSecondaryColor = System.Drawing.Color.Silver
        ChartArea1.BorderColor = System.Drawing.Color.Silver
        ChartArea1.Name = "ChartArea1"
        Me.Chart1.ChartAreas.Add(ChartArea1)
        Legend1.BackColor = System.Drawing.Color.DimGray
        Legend1.ForeColor = System.Drawing.Color.White
        Legend1.Name = "Legend1"
        Me.Chart1.Legends.Add(Legend1)
        Me.Chart1.Location = New System.Drawing.Point(373, 4)
        Me.Chart1.Name = "Chart1"
        Series1.ChartArea = "ChartArea1"
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series1.LabelForeColor = System.Drawing.Color.White
        Series1.Legend = "Legend1"
        Series1.MarkerBorderColor = System.Drawing.Color.RoyalBlue
        Series1.MarkerBorderWidth = 2
        Series1.MarkerColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Series1.MarkerSize = 15
        Series1.MarkerStyle = System.Windows.Forms.DataVisualization.Charting.MarkerStyle.Circle
        Series1.Name = "Series1"
        Series2.ChartArea = "ChartArea1"
        Series2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series2.Legend = "Legend1"
        Series2.MarkerBorderColor = System.Drawing.Color.White
        Series2.MarkerBorderWidth = 2
        Series2.MarkerColor = System.Drawing.Color.Blue
        Series2.MarkerSize = 15
        Series2.MarkerStyle = System.Windows.Forms.DataVisualization.Charting.MarkerStyle.Circle
        Series2.Name = "Series2"
        Me.Chart1.Series.Add(Series1)
        Me.Chart1.Series.Add(Series2)
        Me.Chart1.Size = New System.Drawing.Size(894, 368)
        Me.Chart1.TabIndex = 0
        Me.Chart1.Text = "Chart1"
        '
        'txtXA
        '
        Me.txtXA.Location = New System.Drawing.Point(58, 31)
        Me.txtXA.Name = "txtXA"
        Me.txtXA.Size = New System.Drawing.Size(40, 20)
        Me.txtXA.TabIndex = 1
        Me.txtXA.Text = "5"
        Me.txtXA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtYA
        '
        Me.txtYA.Location = New System.Drawing.Point(109, 31)
        Me.txtYA.Name = "txtYA"
        Me.txtYA.Size = New System.Drawing.Size(45, 20)
        Me.txtYA.TabIndex = 2
        Me.txtYA.Text = "10"
        Me.txtYA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label1.Location = New System.Drawing.Point(71, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(12, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "x"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label2.Location = New System.Drawing.Point(126, 14)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(12, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "y"
        '
        'ListBoxA
        '
        Me.ListBoxA.FormattingEnabled = True
        Me.ListBoxA.Location = New System.Drawing.Point(16, 89)
        Me.ListBoxA.Name = "ListBoxA"
        Me.ListBoxA.Size = New System.Drawing.Size(146, 199)
        Me.ListBoxA.TabIndex = 12
        '
        'txtIndexA
        '
        Me.txtIndexA.Location = New System.Drawing.Point(58, 57)
        Me.txtIndexA.Name = "txtIndexA"
        Me.txtIndexA.Size = New System.Drawing.Size(96, 20)
        Me.txtIndexA.TabIndex = 13
        '
        'txt_valeur1CA
        '
        Me.txt_valeur1CA.Font = New System.Drawing.Font("Tw Cen MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_valeur1CA.Location = New System.Drawing.Point(550, 437)
        Me.txt_valeur1CA.Name = "txt_valeur1CA"
        Me.txt_valeur1CA.Size = New System.Drawing.Size(50, 22)
        Me.txt_valeur1CA.TabIndex = 14
        Me.txt_valeur1CA.Text = "0"
        Me.txt_valeur1CA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_valeur2CA
        '
        Me.txt_valeur2CA.Font = New System.Drawing.Font("Tw Cen MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_valeur2CA.Location = New System.Drawing.Point(606, 437)
        Me.txt_valeur2CA.Name = "txt_valeur2CA"
        Me.txt_valeur2CA.Size = New System.Drawing.Size(50, 22)
        Me.txt_valeur2CA.TabIndex = 15
        Me.txt_valeur2CA.Text = "600"
        Me.txt_valeur2CA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_valeur10CA
        '
        Me.txt_valeur10CA.Font = New System.Drawing.Font("Tw Cen MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_valeur10CA.Location = New System.Drawing.Point(1054, 437)
        Me.txt_valeur10CA.Name = "txt_valeur10CA"
        Me.txt_valeur10CA.Size = New System.Drawing.Size(50, 22)
        Me.txt_valeur10CA.TabIndex = 16
        Me.txt_valeur10CA.Text = "0"
        Me.txt_valeur10CA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_valeur9CA
        '
        Me.txt_valeur9CA.Font = New System.Drawing.Font("Tw Cen MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_valeur9CA.Location = New System.Drawing.Point(998, 437)
        Me.txt_valeur9CA.Name = "txt_valeur9CA"
        Me.txt_valeur9CA.Size = New System.Drawing.Size(50, 22)
        Me.txt_valeur9CA.TabIndex = 17
        Me.txt_valeur9CA.Text = "600"
        Me.txt_valeur9CA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_valeur8CA
        '
        Me.txt_valeur8CA.Font = New System.Drawing.Font("Tw Cen MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_valeur8CA.Location = New System.Drawing.Point(942, 437)
        Me.txt_valeur8CA.Name = "txt_valeur8CA"
        Me.txt_valeur8CA.Size = New System.Drawing.Size(50, 22)
        Me.txt_valeur8CA.TabIndex = 18
        Me.txt_valeur8CA.Text = "1300"
        Me.txt_valeur8CA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_valeur7CA
        '
        Me.txt_valeur7CA.Font = New System.Drawing.Font("Tw Cen MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_valeur7CA.Location = New System.Drawing.Point(886, 437)
        Me.txt_valeur7CA.Name = "txt_valeur7CA"
        Me.txt_valeur7CA.Size = New System.Drawing.Size(50, 22)
        Me.txt_valeur7CA.TabIndex = 19
        Me.txt_valeur7CA.Text = "2600"
        Me.txt_valeur7CA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_valeur6CA
        '
        Me.txt_valeur6CA.Font = New System.Drawing.Font("Tw Cen MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_valeur6CA.Location = New System.Drawing.Point(830, 437)
        Me.txt_valeur6CA.Name = "txt_valeur6CA"
        Me.txt_valeur6CA.Size = New System.Drawing.Size(50, 22)
        Me.txt_valeur6CA.TabIndex = 20
        Me.txt_valeur6CA.Text = "3500"
        Me.txt_valeur6CA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_valeur5CA
        '
        Me.txt_valeur5CA.Font = New System.Drawing.Font("Tw Cen MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_valeur5CA.Location = New System.Drawing.Point(774, 437)
        Me.txt_valeur5CA.Name = "txt_valeur5CA"
        Me.txt_valeur5CA.Size = New System.Drawing.Size(50, 22)
        Me.txt_valeur5CA.TabIndex = 21
        Me.txt_valeur5CA.Text = "3500"
        Me.txt_valeur5CA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_valeur4CA
        '
        Me.txt_valeur4CA.Font = New System.Drawing.Font("Tw Cen MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_valeur4CA.Location = New System.Drawing.Point(718, 437)
        Me.txt_valeur4CA.Name = "txt_valeur4CA"
        Me.txt_valeur4CA.Size = New System.Drawing.Size(50, 22)
        Me.txt_valeur4CA.TabIndex = 22
        Me.txt_valeur4CA.Text = "2600"
        Me.txt_valeur4CA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_valeur3CA
        '
        Me.txt_valeur3CA.Font = New System.Drawing.Font("Tw Cen MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_valeur3CA.Location = New System.Drawing.Point(662, 437)
        Me.txt_valeur3CA.Name = "txt_valeur3CA"
        Me.txt_valeur3CA.Size = New System.Drawing.Size(50, 22)
        Me.txt_valeur3CA.TabIndex = 23
        Me.txt_valeur3CA.Text = "1300"
        Me.txt_valeur3CA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ParaH3_CA
        '
        Me.ParaH3_CA.Font = New System.Drawing.Font("Tw Cen MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ParaH3_CA.Location = New System.Drawing.Point(662, 411)
        Me.ParaH3_CA.Name = "ParaH3_CA"
        Me.ParaH3_CA.Size = New System.Drawing.Size(50, 22)
        Me.ParaH3_CA.TabIndex = 33
        Me.ParaH3_CA.Text = "11"
        Me.ParaH3_CA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ParaH4_CA
        '
        Me.ParaH4_CA.Font = New System.Drawing.Font("Tw Cen MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ParaH4_CA.Location = New System.Drawing.Point(718, 411)
        Me.ParaH4_CA.Name = "ParaH4_CA"
        Me.ParaH4_CA.Size = New System.Drawing.Size(50, 22)
        Me.ParaH4_CA.TabIndex = 32
        Me.ParaH4_CA.Text = "13"
        Me.ParaH4_CA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ParaH5_CA
        '
        Me.ParaH5_CA.Font = New System.Drawing.Font("Tw Cen MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ParaH5_CA.Location = New System.Drawing.Point(774, 411)
        Me.ParaH5_CA.Name = "ParaH5_CA"
        Me.ParaH5_CA.Size = New System.Drawing.Size(50, 22)
        Me.ParaH5_CA.TabIndex = 31
        Me.ParaH5_CA.Text = "14"
        Me.ParaH5_CA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ParaH6_CA
        '
        Me.ParaH6_CA.Font = New System.Drawing.Font("Tw Cen MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ParaH6_CA.Location = New System.Drawing.Point(830, 411)
        Me.ParaH6_CA.Name = "ParaH6_CA"
        Me.ParaH6_CA.Size = New System.Drawing.Size(50, 22)
        Me.ParaH6_CA.TabIndex = 30
        Me.ParaH6_CA.Text = "15"
        Me.ParaH6_CA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ParaH7_CA
        '
        Me.ParaH7_CA.Font = New System.Drawing.Font("Tw Cen MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ParaH7_CA.Location = New System.Drawing.Point(886, 411)
        Me.ParaH7_CA.Name = "ParaH7_CA"
        Me.ParaH7_CA.Size = New System.Drawing.Size(50, 22)
        Me.ParaH7_CA.TabIndex = 29
        Me.ParaH7_CA.Text = "16"
        Me.ParaH7_CA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ParaH8_CA
        '
        Me.ParaH8_CA.Font = New System.Drawing.Font("Tw Cen MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ParaH8_CA.Location = New System.Drawing.Point(942, 411)
        Me.ParaH8_CA.Name = "ParaH8_CA"
        Me.ParaH8_CA.Size = New System.Drawing.Size(50, 22)
        Me.ParaH8_CA.TabIndex = 28
        Me.ParaH8_CA.Text = "18"
        Me.ParaH8_CA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ParaH9_CA
        '
        Me.ParaH9_CA.Font = New System.Drawing.Font("Tw Cen MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ParaH9_CA.Location = New System.Drawing.Point(998, 411)
        Me.ParaH9_CA.Name = "ParaH9_CA"
        Me.ParaH9_CA.Size = New System.Drawing.Size(50, 22)
        Me.ParaH9_CA.TabIndex = 27
        Me.ParaH9_CA.Text = "19"
        Me.ParaH9_CA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ParaH10_CA
        '
        Me.ParaH10_CA.Font = New System.Drawing.Font("Tw Cen MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ParaH10_CA.Location = New System.Drawing.Point(1054, 411)
        Me.ParaH10_CA.Name = "ParaH10_CA"
        Me.ParaH10_CA.Size = New System.Drawing.Size(50, 22)
        Me.ParaH10_CA.TabIndex = 26
        Me.ParaH10_CA.Text = "20"
        Me.ParaH10_CA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ParaH1_CA
        '
        Me.ParaH1_CA.Font = New System.Drawing.Font("Tw Cen MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ParaH1_CA.Location = New System.Drawing.Point(550, 411)
        Me.ParaH1_CA.Name = "ParaH1_CA"
        Me.ParaH1_CA.Size = New System.Drawing.Size(50, 22)
        Me.ParaH1_CA.TabIndex = 24
        Me.ParaH1_CA.Text = "8"
        Me.ParaH1_CA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Timer_recup_graph
        '
        Me.Timer_recup_graph.Enabled = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(505, 414)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(36, 13)
        Me.Label3.TabIndex = 34
        Me.Label3.Text = "Heure"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(505, 441)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(30, 13)
        Me.Label4.TabIndex = 35
        Me.Label4.Text = "Pwm"
        '
        'ParaH2_CA
        '
        Me.ParaH2_CA.Font = New System.Drawing.Font("Tw Cen MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ParaH2_CA.Location = New System.Drawing.Point(606, 411)
        Me.ParaH2_CA.Name = "ParaH2_CA"
        Me.ParaH2_CA.Size = New System.Drawing.Size(50, 22)
        Me.ParaH2_CA.TabIndex = 37
        Me.ParaH2_CA.Text = "10"
        Me.ParaH2_CA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.ListBoxB)
        Me.Panel1.Controls.Add(Me.txtIndexB)
        Me.Panel1.Controls.Add(Me.txtXB)
        Me.Panel1.Controls.Add(Me.txtYB)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.ListBoxA)
        Me.Panel1.Controls.Add(Me.txtIndexA)
        Me.Panel1.Controls.Add(Me.txtXA)
        Me.Panel1.Controls.Add(Me.txtYA)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Location = New System.Drawing.Point(5, 8)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(362, 302)
        Me.Panel1.TabIndex = 38
        '
        'ListBoxB
        '
        Me.ListBoxB.FormattingEnabled = True
        Me.ListBoxB.Location = New System.Drawing.Point(180, 89)
        Me.ListBoxB.Name = "ListBoxB"
        Me.ListBoxB.Size = New System.Drawing.Size(157, 199)
        Me.ListBoxB.TabIndex = 18
        '
        'txtIndexB
        '
        Me.txtIndexB.Location = New System.Drawing.Point(207, 57)
        Me.txtIndexB.Name = "txtIndexB"
        Me.txtIndexB.Size = New System.Drawing.Size(96, 20)
        Me.txtIndexB.TabIndex = 19
        '
        'txtXB
        '
        Me.txtXB.Location = New System.Drawing.Point(207, 31)
        Me.txtXB.Name = "txtXB"
        Me.txtXB.Size = New System.Drawing.Size(40, 20)
        Me.txtXB.TabIndex = 14
        Me.txtXB.Text = "5"
        Me.txtXB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtYB
        '
        Me.txtYB.Location = New System.Drawing.Point(258, 31)
        Me.txtYB.Name = "txtYB"
        Me.txtYB.Size = New System.Drawing.Size(45, 20)
        Me.txtYB.TabIndex = 15
        Me.txtYB.Text = "10"
        Me.txtYB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label9.Location = New System.Drawing.Point(220, 14)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(12, 13)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "x"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label10.Location = New System.Drawing.Point(275, 14)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(12, 13)
        Me.Label10.TabIndex = 17
        Me.Label10.Text = "y"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tw Cen MT", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(425, 422)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(69, 22)
        Me.Label5.TabIndex = 39
        Me.Label5.Text = "Canal A"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tw Cen MT", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(425, 488)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(68, 22)
        Me.Label6.TabIndex = 62
        Me.Label6.Text = "Canal B"
        '
        'ParaH2_CB
        '
        Me.ParaH2_CB.Font = New System.Drawing.Font("Tw Cen MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ParaH2_CB.Location = New System.Drawing.Point(606, 477)
        Me.ParaH2_CB.Name = "ParaH2_CB"
        Me.ParaH2_CB.Size = New System.Drawing.Size(50, 22)
        Me.ParaH2_CB.TabIndex = 61
        Me.ParaH2_CB.Text = "11"
        Me.ParaH2_CB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(505, 507)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(30, 13)
        Me.Label7.TabIndex = 60
        Me.Label7.Text = "Pwm"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(505, 480)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(36, 13)
        Me.Label8.TabIndex = 59
        Me.Label8.Text = "Heure"
        '
        'ParaH3_CB
        '
        Me.ParaH3_CB.Font = New System.Drawing.Font("Tw Cen MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ParaH3_CB.Location = New System.Drawing.Point(662, 477)
        Me.ParaH3_CB.Name = "ParaH3_CB"
        Me.ParaH3_CB.Size = New System.Drawing.Size(50, 22)
        Me.ParaH3_CB.TabIndex = 58
        Me.ParaH3_CB.Text = "13"
        Me.ParaH3_CB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ParaH4_CB
        '
        Me.ParaH4_CB.Font = New System.Drawing.Font("Tw Cen MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ParaH4_CB.Location = New System.Drawing.Point(718, 477)
        Me.ParaH4_CB.Name = "ParaH4_CB"
        Me.ParaH4_CB.Size = New System.Drawing.Size(50, 22)
        Me.ParaH4_CB.TabIndex = 57
        Me.ParaH4_CB.Text = "14"
        Me.ParaH4_CB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ParaH5_CB
        '
        Me.ParaH5_CB.Font = New System.Drawing.Font("Tw Cen MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ParaH5_CB.Location = New System.Drawing.Point(774, 477)
        Me.ParaH5_CB.Name = "ParaH5_CB"
        Me.ParaH5_CB.Size = New System.Drawing.Size(50, 22)
        Me.ParaH5_CB.TabIndex = 56
        Me.ParaH5_CB.Text = "15"
        Me.ParaH5_CB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ParaH6_CB
        '
        Me.ParaH6_CB.Font = New System.Drawing.Font("Tw Cen MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ParaH6_CB.Location = New System.Drawing.Point(830, 477)
        Me.ParaH6_CB.Name = "ParaH6_CB"
        Me.ParaH6_CB.Size = New System.Drawing.Size(50, 22)
        Me.ParaH6_CB.TabIndex = 55
        Me.ParaH6_CB.Text = "17"
        Me.ParaH6_CB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ParaH7_CB
        '
        Me.ParaH7_CB.Font = New System.Drawing.Font("Tw Cen MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ParaH7_CB.Location = New System.Drawing.Point(886, 477)
        Me.ParaH7_CB.Name = "ParaH7_CB"
        Me.ParaH7_CB.Size = New System.Drawing.Size(50, 22)
        Me.ParaH7_CB.TabIndex = 54
        Me.ParaH7_CB.Text = "18"
        Me.ParaH7_CB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ParaH8_CB
        '
        Me.ParaH8_CB.Font = New System.Drawing.Font("Tw Cen MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ParaH8_CB.Location = New System.Drawing.Point(942, 477)
        Me.ParaH8_CB.Name = "ParaH8_CB"
        Me.ParaH8_CB.Size = New System.Drawing.Size(50, 22)
        Me.ParaH8_CB.TabIndex = 53
        Me.ParaH8_CB.Text = "19"
        Me.ParaH8_CB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ParaH9_CB
        '
        Me.ParaH9_CB.Font = New System.Drawing.Font("Tw Cen MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ParaH9_CB.Location = New System.Drawing.Point(998, 477)
        Me.ParaH9_CB.Name = "ParaH9_CB"
        Me.ParaH9_CB.Size = New System.Drawing.Size(50, 22)
        Me.ParaH9_CB.TabIndex = 52
        Me.ParaH9_CB.Text = "20"
        Me.ParaH9_CB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ParaH10_CB
        '
        Me.ParaH10_CB.Font = New System.Drawing.Font("Tw Cen MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ParaH10_CB.Location = New System.Drawing.Point(1054, 477)
        Me.ParaH10_CB.Name = "ParaH10_CB"
        Me.ParaH10_CB.Size = New System.Drawing.Size(50, 22)
        Me.ParaH10_CB.TabIndex = 51
        Me.ParaH10_CB.Text = "21"
        Me.ParaH10_CB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ParaH1_CB
        '
        Me.ParaH1_CB.Font = New System.Drawing.Font("Tw Cen MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ParaH1_CB.Location = New System.Drawing.Point(550, 477)
        Me.ParaH1_CB.Name = "ParaH1_CB"
        Me.ParaH1_CB.Size = New System.Drawing.Size(50, 22)
        Me.ParaH1_CB.TabIndex = 50
        Me.ParaH1_CB.Text = "9"
        Me.ParaH1_CB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_valeur3CB
        '
        Me.txt_valeur3CB.Font = New System.Drawing.Font("Tw Cen MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_valeur3CB.Location = New System.Drawing.Point(662, 503)
        Me.txt_valeur3CB.Name = "txt_valeur3CB"
        Me.txt_valeur3CB.Size = New System.Drawing.Size(50, 22)
        Me.txt_valeur3CB.TabIndex = 49
        Me.txt_valeur3CB.Text = "1300"
        Me.txt_valeur3CB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_valeur4CB
        '
        Me.txt_valeur4CB.Font = New System.Drawing.Font("Tw Cen MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_valeur4CB.Location = New System.Drawing.Point(718, 503)
        Me.txt_valeur4CB.Name = "txt_valeur4CB"
        Me.txt_valeur4CB.Size = New System.Drawing.Size(50, 22)
        Me.txt_valeur4CB.TabIndex = 48
        Me.txt_valeur4CB.Text = "2600"
        Me.txt_valeur4CB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_valeur5CB
        '
        Me.txt_valeur5CB.Font = New System.Drawing.Font("Tw Cen MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_valeur5CB.Location = New System.Drawing.Point(774, 503)
        Me.txt_valeur5CB.Name = "txt_valeur5CB"
        Me.txt_valeur5CB.Size = New System.Drawing.Size(50, 22)
        Me.txt_valeur5CB.TabIndex = 47
        Me.txt_valeur5CB.Text = "3500"
        Me.txt_valeur5CB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_valeur6CB
        '
        Me.txt_valeur6CB.Font = New System.Drawing.Font("Tw Cen MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_valeur6CB.Location = New System.Drawing.Point(830, 503)
        Me.txt_valeur6CB.Name = "txt_valeur6CB"
        Me.txt_valeur6CB.Size = New System.Drawing.Size(50, 22)
        Me.txt_valeur6CB.TabIndex = 46
        Me.txt_valeur6CB.Text = "3500"
        Me.txt_valeur6CB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_valeur7CB
        '
        Me.txt_valeur7CB.Font = New System.Drawing.Font("Tw Cen MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_valeur7CB.Location = New System.Drawing.Point(886, 503)
        Me.txt_valeur7CB.Name = "txt_valeur7CB"
        Me.txt_valeur7CB.Size = New System.Drawing.Size(50, 22)
        Me.txt_valeur7CB.TabIndex = 45
        Me.txt_valeur7CB.Text = "2600"
        Me.txt_valeur7CB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_valeur8CB
        '
        Me.txt_valeur8CB.Font = New System.Drawing.Font("Tw Cen MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_valeur8CB.Location = New System.Drawing.Point(942, 503)
        Me.txt_valeur8CB.Name = "txt_valeur8CB"
        Me.txt_valeur8CB.Size = New System.Drawing.Size(50, 22)
        Me.txt_valeur8CB.TabIndex = 44
        Me.txt_valeur8CB.Text = "1300"
        Me.txt_valeur8CB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_valeur9CB
        '
        Me.txt_valeur9CB.Font = New System.Drawing.Font("Tw Cen MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_valeur9CB.Location = New System.Drawing.Point(998, 503)
        Me.txt_valeur9CB.Name = "txt_valeur9CB"
        Me.txt_valeur9CB.Size = New System.Drawing.Size(50, 22)
        Me.txt_valeur9CB.TabIndex = 43
        Me.txt_valeur9CB.Text = "600"
        Me.txt_valeur9CB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_valeur10CB
        '
        Me.txt_valeur10CB.Font = New System.Drawing.Font("Tw Cen MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_valeur10CB.Location = New System.Drawing.Point(1054, 503)
        Me.txt_valeur10CB.Name = "txt_valeur10CB"
        Me.txt_valeur10CB.Size = New System.Drawing.Size(50, 22)
        Me.txt_valeur10CB.TabIndex = 42
        Me.txt_valeur10CB.Text = "0"
        Me.txt_valeur10CB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_valeur2CB
        '
        Me.txt_valeur2CB.Font = New System.Drawing.Font("Tw Cen MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_valeur2CB.Location = New System.Drawing.Point(606, 503)
        Me.txt_valeur2CB.Name = "txt_valeur2CB"
        Me.txt_valeur2CB.Size = New System.Drawing.Size(50, 22)
        Me.txt_valeur2CB.TabIndex = 41
        Me.txt_valeur2CB.Text = "600"
        Me.txt_valeur2CB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_valeur1CB
        '
        Me.txt_valeur1CB.Font = New System.Drawing.Font("Tw Cen MT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_valeur1CB.Location = New System.Drawing.Point(550, 503)
        Me.txt_valeur1CB.Name = "txt_valeur1CB"
        Me.txt_valeur1CB.Size = New System.Drawing.Size(50, 22)
        Me.txt_valeur1CB.TabIndex = 40
        Me.txt_valeur1CB.Text = "0"
        Me.txt_valeur1CB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label_Canal
        '
        Me.Label_Canal.AutoSize = True
        Me.Label_Canal.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Canal.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label_Canal.Location = New System.Drawing.Point(689, 368)
        Me.Label_Canal.Name = "Label_Canal"
        Me.Label_Canal.Size = New System.Drawing.Size(50, 20)
        Me.Label_Canal.TabIndex = 63
        Me.Label_Canal.Text = "Canal"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DimGray
        Me.ClientSize = New System.Drawing.Size(1300, 541)
        Me.Controls.Add(Me.Label_Canal)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.ParaH2_CB)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.ParaH3_CB)
        Me.Controls.Add(Me.ParaH4_CB)
        Me.Controls.Add(Me.ParaH5_CB)
        Me.Controls.Add(Me.ParaH6_CB)
        Me.Controls.Add(Me.ParaH7_CB)
        Me.Controls.Add(Me.ParaH8_CB)
        Me.Controls.Add(Me.ParaH9_CB)
        Me.Controls.Add(Me.ParaH10_CB)
        Me.Controls.Add(Me.ParaH1_CB)
        Me.Controls.Add(Me.txt_valeur3CB)
        Me.Controls.Add(Me.txt_valeur4CB)
        Me.Controls.Add(Me.txt_valeur5CB)
        Me.Controls.Add(Me.txt_valeur6CB)
        Me.Controls.Add(Me.txt_valeur7CB)
        Me.Controls.Add(Me.txt_valeur8CB)
        Me.Controls.Add(Me.txt_valeur9CB)
        Me.Controls.Add(Me.txt_valeur10CB)
        Me.Controls.Add(Me.txt_valeur2CB)
        Me.Controls.Add(Me.txt_valeur1CB)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ParaH2_CA)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ParaH3_CA)
        Me.Controls.Add(Me.ParaH4_CA)
        Me.Controls.Add(Me.ParaH5_CA)
        Me.Controls.Add(Me.ParaH6_CA)
        Me.Controls.Add(Me.ParaH7_CA)
        Me.Controls.Add(Me.ParaH8_CA)
        Me.Controls.Add(Me.ParaH9_CA)
        Me.Controls.Add(Me.ParaH10_CA)
        Me.Controls.Add(Me.ParaH1_CA)
        Me.Controls.Add(Me.txt_valeur3CA)
        Me.Controls.Add(Me.txt_valeur4CA)
        Me.Controls.Add(Me.txt_valeur5CA)
        Me.Controls.Add(Me.txt_valeur6CA)
        Me.Controls.Add(Me.txt_valeur7CA)
        Me.Controls.Add(Me.txt_valeur8CA)
        Me.Controls.Add(Me.txt_valeur9CA)
        Me.Controls.Add(Me.txt_valeur10CA)
        Me.Controls.Add(Me.txt_valeur2CA)
        Me.Controls.Add(Me.txt_valeur1CA)
        Me.Controls.Add(Me.Chart1)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Test_graph"
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.BindingSourceB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Chart1 As DataVisualization.Charting.Chart
    Friend WithEvents txtXA As TextBox
    Friend WithEvents txtYA As TextBox
    Friend WithEvents Timer1 As Timer
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents BindingSourceA As BindingSource
    Friend WithEvents ListBoxA As ListBox
    Friend WithEvents txtIndexA As TextBox
    Friend WithEvents txt_valeur1CA As TextBox
    Friend WithEvents txt_valeur2CA As TextBox
    Friend WithEvents txt_valeur10CA As TextBox
    Friend WithEvents txt_valeur9CA As TextBox
    Friend WithEvents txt_valeur8CA As TextBox
    Friend WithEvents txt_valeur7CA As TextBox
    Friend WithEvents txt_valeur6CA As TextBox
    Friend WithEvents txt_valeur5CA As TextBox
    Friend WithEvents txt_valeur4CA As TextBox
    Friend WithEvents txt_valeur3CA As TextBox
    Friend WithEvents ParaH3_CA As TextBox
    Friend WithEvents ParaH4_CA As TextBox
    Friend WithEvents ParaH5_CA As TextBox
    Friend WithEvents ParaH6_CA As TextBox
    Friend WithEvents ParaH7_CA As TextBox
    Friend WithEvents ParaH8_CA As TextBox
    Friend WithEvents ParaH9_CA As TextBox
    Friend WithEvents ParaH10_CA As TextBox
    Friend WithEvents ParaH1_CA As TextBox
    Friend WithEvents Timer_recup_graph As Timer
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents ParaH2_CA As TextBox
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents ParaH2_CB As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents ParaH3_CB As TextBox
    Friend WithEvents ParaH4_CB As TextBox
    Friend WithEvents ParaH5_CB As TextBox
    Friend WithEvents ParaH6_CB As TextBox
    Friend WithEvents ParaH7_CB As TextBox
    Friend WithEvents ParaH8_CB As TextBox
    Friend WithEvents ParaH9_CB As TextBox
    Friend WithEvents ParaH10_CB As TextBox
    Friend WithEvents ParaH1_CB As TextBox
    Friend WithEvents txt_valeur3CB As TextBox
    Friend WithEvents txt_valeur4CB As TextBox
    Friend WithEvents txt_valeur5CB As TextBox
    Friend WithEvents txt_valeur6CB As TextBox
    Friend WithEvents txt_valeur7CB As TextBox
    Friend WithEvents txt_valeur8CB As TextBox
    Friend WithEvents txt_valeur9CB As TextBox
    Friend WithEvents txt_valeur10CB As TextBox
    Friend WithEvents txt_valeur2CB As TextBox
    Friend WithEvents txt_valeur1CB As TextBox
    Friend WithEvents BindingSourceB As BindingSource
    Friend WithEvents ListBoxB As ListBox
    Friend WithEvents txtIndexB As TextBox
    Friend WithEvents txtXB As TextBox
    Friend WithEvents txtYB As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label_Canal As Label
End Class
