Partial Friend Class Form1
	Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "
	''' <summary>
	''' Builds the form's controls, menu and dialogs in InitializeComponent; those fields stay
	''' Nothing until it returns.
	''' </summary>
	Public Sub New()
		MyBase.New()
		'この呼び出しは、Windows フォーム デザイナで必要です。
		InitializeComponent()
	End Sub
	'Form は、コンポーネント一覧に後処理を実行するために dispose をオーバーライドします。
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		' Only an explicit Dispose frees the component container, which holds the tooltip and the
		' text box arrays; finalizer calls pass False.
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		' Base disposal runs in both cases, after the container.
		MyBase.Dispose(Disposing)
	End Sub
	'Windows フォーム デザイナで必要です。
	Private components As System.ComponentModel.IContainer
	
	'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
	'Windows フォーム デザイナを使用して変更できます。  
	'コード エディタを使って変更しないでください。
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.Text7 = New System.Windows.Forms.TextBox
		Me.Text8 = New System.Windows.Forms.TextBox
		Me.Label25 = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label26 = New System.Windows.Forms.Label
		Me.Label24 = New System.Windows.Forms.Label
		Me.Label21 = New System.Windows.Forms.Label
		Me.Label7 = New System.Windows.Forms.Label
		Me.Label5 = New System.Windows.Forms.Label
		Me.Text1 = New System.Windows.Forms.TextBox
		Me.MainMenu1 = New System.Windows.Forms.MenuStrip
		Me.CoatFile = New System.Windows.Forms.ToolStripMenuItem
		Me.CoatRead = New System.Windows.Forms.ToolStripMenuItem
		Me.CoatWrite = New System.Windows.Forms.ToolStripMenuItem
		Me.CoatSp2 = New System.Windows.Forms.ToolStripSeparator
		Me.CoatEnd = New System.Windows.Forms.ToolStripMenuItem
		Me.CoatHelp = New System.Windows.Forms.ToolStripMenuItem
		Me.CoatWay = New System.Windows.Forms.ToolStripMenuItem
		Me.CoatSp = New System.Windows.Forms.ToolStripSeparator
		Me.CoatVer = New System.Windows.Forms.ToolStripMenuItem
		Me.Command19 = New System.Windows.Forms.Button
		Me._Text43_0 = New System.Windows.Forms.TextBox
		Me.Text10 = New System.Windows.Forms.TextBox
		Me.Text16 = New System.Windows.Forms.TextBox
		Me._Text43_39 = New System.Windows.Forms.TextBox
		Me._Text43_38 = New System.Windows.Forms.TextBox
		Me._Text43_37 = New System.Windows.Forms.TextBox
		Me._Text43_36 = New System.Windows.Forms.TextBox
		Me._Text43_35 = New System.Windows.Forms.TextBox
		Me._Text43_34 = New System.Windows.Forms.TextBox
		Me._Text43_33 = New System.Windows.Forms.TextBox
		Me._Text43_32 = New System.Windows.Forms.TextBox
		Me._Text43_31 = New System.Windows.Forms.TextBox
		Me._Text43_30 = New System.Windows.Forms.TextBox
		Me._Text43_29 = New System.Windows.Forms.TextBox
		Me._Text43_28 = New System.Windows.Forms.TextBox
		Me._Text43_27 = New System.Windows.Forms.TextBox
		Me._Text43_26 = New System.Windows.Forms.TextBox
		Me._Text43_25 = New System.Windows.Forms.TextBox
		Me._Text43_24 = New System.Windows.Forms.TextBox
		Me._Text43_23 = New System.Windows.Forms.TextBox
		Me._Text43_22 = New System.Windows.Forms.TextBox
		Me._Text43_21 = New System.Windows.Forms.TextBox
		Me._Text43_20 = New System.Windows.Forms.TextBox
		Me._Text43_19 = New System.Windows.Forms.TextBox
		Me._Text43_18 = New System.Windows.Forms.TextBox
		Me._Text43_17 = New System.Windows.Forms.TextBox
		Me._Text43_16 = New System.Windows.Forms.TextBox
		Me._Text43_15 = New System.Windows.Forms.TextBox
		Me._Text43_14 = New System.Windows.Forms.TextBox
		Me._Text43_13 = New System.Windows.Forms.TextBox
		Me._Text43_12 = New System.Windows.Forms.TextBox
		Me._Text43_11 = New System.Windows.Forms.TextBox
		Me._Text43_10 = New System.Windows.Forms.TextBox
		Me._Text43_9 = New System.Windows.Forms.TextBox
		Me._Text43_8 = New System.Windows.Forms.TextBox
		Me._Text43_7 = New System.Windows.Forms.TextBox
		Me._Text43_6 = New System.Windows.Forms.TextBox
		Me._Text43_5 = New System.Windows.Forms.TextBox
		Me._Text43_4 = New System.Windows.Forms.TextBox
		Me._Text43_3 = New System.Windows.Forms.TextBox
		Me._Text43_2 = New System.Windows.Forms.TextBox
		Me._Text43_1 = New System.Windows.Forms.TextBox
		Me._Text42_39 = New System.Windows.Forms.TextBox
		Me._Text42_38 = New System.Windows.Forms.TextBox
		Me._Text42_37 = New System.Windows.Forms.TextBox
		Me._Text42_36 = New System.Windows.Forms.TextBox
		Me._Text42_35 = New System.Windows.Forms.TextBox
		Me._Text42_34 = New System.Windows.Forms.TextBox
		Me._Text42_33 = New System.Windows.Forms.TextBox
		Me._Text42_32 = New System.Windows.Forms.TextBox
		Me._Text42_31 = New System.Windows.Forms.TextBox
		Me._Text42_30 = New System.Windows.Forms.TextBox
		Me._Text42_29 = New System.Windows.Forms.TextBox
		Me._Text42_28 = New System.Windows.Forms.TextBox
		Me._Text42_27 = New System.Windows.Forms.TextBox
		Me._Text42_26 = New System.Windows.Forms.TextBox
		Me._Text42_25 = New System.Windows.Forms.TextBox
		Me._Text42_24 = New System.Windows.Forms.TextBox
		Me._Text42_23 = New System.Windows.Forms.TextBox
		Me._Text42_22 = New System.Windows.Forms.TextBox
		Me._Text42_21 = New System.Windows.Forms.TextBox
		Me._Text42_20 = New System.Windows.Forms.TextBox
		Me._Text42_19 = New System.Windows.Forms.TextBox
		Me._Text42_18 = New System.Windows.Forms.TextBox
		Me._Text42_17 = New System.Windows.Forms.TextBox
		Me._Text42_16 = New System.Windows.Forms.TextBox
		Me._Text42_15 = New System.Windows.Forms.TextBox
		Me._Text42_14 = New System.Windows.Forms.TextBox
		Me._Text42_13 = New System.Windows.Forms.TextBox
		Me._Text42_12 = New System.Windows.Forms.TextBox
		Me._Text42_11 = New System.Windows.Forms.TextBox
		Me._Text42_10 = New System.Windows.Forms.TextBox
		Me._Text42_9 = New System.Windows.Forms.TextBox
		Me._Text42_8 = New System.Windows.Forms.TextBox
		Me._Text42_7 = New System.Windows.Forms.TextBox
		Me._Text42_6 = New System.Windows.Forms.TextBox
		Me._Text42_5 = New System.Windows.Forms.TextBox
		Me._Text42_4 = New System.Windows.Forms.TextBox
		Me._Text42_3 = New System.Windows.Forms.TextBox
		Me._Text42_2 = New System.Windows.Forms.TextBox
		Me._Text42_1 = New System.Windows.Forms.TextBox
		Me._Text42_0 = New System.Windows.Forms.TextBox
		Me._Text41_39 = New System.Windows.Forms.TextBox
		Me._Text41_38 = New System.Windows.Forms.TextBox
		Me._Text41_37 = New System.Windows.Forms.TextBox
		Me._Text41_36 = New System.Windows.Forms.TextBox
		Me._Text41_35 = New System.Windows.Forms.TextBox
		Me._Text41_34 = New System.Windows.Forms.TextBox
		Me._Text41_33 = New System.Windows.Forms.TextBox
		Me._Text41_32 = New System.Windows.Forms.TextBox
		Me._Text41_31 = New System.Windows.Forms.TextBox
		Me._Text41_30 = New System.Windows.Forms.TextBox
		Me._Text41_29 = New System.Windows.Forms.TextBox
		Me._Text41_28 = New System.Windows.Forms.TextBox
		Me._Text41_27 = New System.Windows.Forms.TextBox
		Me._Text41_26 = New System.Windows.Forms.TextBox
		Me._Text41_25 = New System.Windows.Forms.TextBox
		Me._Text41_24 = New System.Windows.Forms.TextBox
		Me._Text41_23 = New System.Windows.Forms.TextBox
		Me._Text41_22 = New System.Windows.Forms.TextBox
		Me._Text41_21 = New System.Windows.Forms.TextBox
		Me._Text41_20 = New System.Windows.Forms.TextBox
		Me.Command31 = New System.Windows.Forms.Button
		Me.Command29 = New System.Windows.Forms.Button
		Me.Command26 = New System.Windows.Forms.Button
		Me.Command25 = New System.Windows.Forms.Button
		Me.Command21 = New System.Windows.Forms.Button
		Me.Command18 = New System.Windows.Forms.Button
		Me.Command17 = New System.Windows.Forms.Button
		Me.Command16 = New System.Windows.Forms.Button
		Me.Command15 = New System.Windows.Forms.Button
		Me.Command14 = New System.Windows.Forms.Button
		Me.Command13 = New System.Windows.Forms.Button
		Me.Command12 = New System.Windows.Forms.Button
		Me.Command11 = New System.Windows.Forms.Button
		Me.Command9 = New System.Windows.Forms.Button
		Me.Command8 = New System.Windows.Forms.Button
		Me.Command7 = New System.Windows.Forms.Button
		Me.Command6 = New System.Windows.Forms.Button
		Me.Command5 = New System.Windows.Forms.Button
		Me.Command4 = New System.Windows.Forms.Button
		Me.Command3 = New System.Windows.Forms.Button
		Me.Command2 = New System.Windows.Forms.Button
		Me._Text41_19 = New System.Windows.Forms.TextBox
		Me._Text41_18 = New System.Windows.Forms.TextBox
		Me._Text41_17 = New System.Windows.Forms.TextBox
		Me._Text41_16 = New System.Windows.Forms.TextBox
		Me._Text41_15 = New System.Windows.Forms.TextBox
		Me._Text41_14 = New System.Windows.Forms.TextBox
		Me._Text41_13 = New System.Windows.Forms.TextBox
		Me._Text41_12 = New System.Windows.Forms.TextBox
		Me._Text41_11 = New System.Windows.Forms.TextBox
		Me._Text41_10 = New System.Windows.Forms.TextBox
		Me._Text41_9 = New System.Windows.Forms.TextBox
		Me._Text41_8 = New System.Windows.Forms.TextBox
		Me._Text41_7 = New System.Windows.Forms.TextBox
		Me._Text41_6 = New System.Windows.Forms.TextBox
		Me._Text41_5 = New System.Windows.Forms.TextBox
		Me._Text41_4 = New System.Windows.Forms.TextBox
		Me._Text41_3 = New System.Windows.Forms.TextBox
		Me._Text41_2 = New System.Windows.Forms.TextBox
		Me._Text41_1 = New System.Windows.Forms.TextBox
		Me._Text41_0 = New System.Windows.Forms.TextBox
		Me.Text31 = New System.Windows.Forms.TextBox
		Me.Text30 = New System.Windows.Forms.TextBox
		Me.Text23 = New System.Windows.Forms.TextBox
		Me.Text18 = New System.Windows.Forms.TextBox
		Me.Text17 = New System.Windows.Forms.TextBox
		Me.Text15 = New System.Windows.Forms.TextBox
		Me.Text14 = New System.Windows.Forms.TextBox
		Me.Text11 = New System.Windows.Forms.TextBox
		Me.Text5 = New System.Windows.Forms.TextBox
		Me.Text4 = New System.Windows.Forms.TextBox
		Me.Text3 = New System.Windows.Forms.TextBox
		Me.Command1 = New System.Windows.Forms.Button
		Me.Label144 = New System.Windows.Forms.Label
		Me.Label143 = New System.Windows.Forms.Label
		Me.Label142 = New System.Windows.Forms.Label
		Me.Label141 = New System.Windows.Forms.Label
		Me.Label140 = New System.Windows.Forms.Label
		Me.Label139 = New System.Windows.Forms.Label
		Me.Label138 = New System.Windows.Forms.Label
		Me.Label137 = New System.Windows.Forms.Label
		Me.Label136 = New System.Windows.Forms.Label
		Me.Label134 = New System.Windows.Forms.Label
		Me.Label133 = New System.Windows.Forms.Label
		Me.Label132 = New System.Windows.Forms.Label
		Me.Label131 = New System.Windows.Forms.Label
		Me.Label130 = New System.Windows.Forms.Label
		Me.Label129 = New System.Windows.Forms.Label
		Me.Label128 = New System.Windows.Forms.Label
		Me.Label127 = New System.Windows.Forms.Label
		Me.Label126 = New System.Windows.Forms.Label
		Me.Label125 = New System.Windows.Forms.Label
		Me.Label124 = New System.Windows.Forms.Label
		Me.Label123 = New System.Windows.Forms.Label
		Me.Label122 = New System.Windows.Forms.Label
		Me.Label121 = New System.Windows.Forms.Label
		Me.Label120 = New System.Windows.Forms.Label
		Me.Label119 = New System.Windows.Forms.Label
		Me.Label118 = New System.Windows.Forms.Label
		Me.Label117 = New System.Windows.Forms.Label
		Me.Label116 = New System.Windows.Forms.Label
		Me.Label115 = New System.Windows.Forms.Label
		Me.Label114 = New System.Windows.Forms.Label
		Me.Label113 = New System.Windows.Forms.Label
		Me.Label112 = New System.Windows.Forms.Label
		Me.Label111 = New System.Windows.Forms.Label
		Me.Label110 = New System.Windows.Forms.Label
		Me.Label109 = New System.Windows.Forms.Label
		Me.Label108 = New System.Windows.Forms.Label
		Me.Label107 = New System.Windows.Forms.Label
		Me.Label106 = New System.Windows.Forms.Label
		Me.Label105 = New System.Windows.Forms.Label
		Me.Label104 = New System.Windows.Forms.Label
		Me.Label103 = New System.Windows.Forms.Label
		Me.Label102 = New System.Windows.Forms.Label
		Me.Label101 = New System.Windows.Forms.Label
		Me.Label99 = New System.Windows.Forms.Label
		Me.Label98 = New System.Windows.Forms.Label
		Me.Label97 = New System.Windows.Forms.Label
		Me.Label96 = New System.Windows.Forms.Label
		Me.Label95 = New System.Windows.Forms.Label
		Me.Label94 = New System.Windows.Forms.Label
		Me.Label93 = New System.Windows.Forms.Label
		Me.Label92 = New System.Windows.Forms.Label
		Me.Label91 = New System.Windows.Forms.Label
		Me.Label90 = New System.Windows.Forms.Label
		Me.Label89 = New System.Windows.Forms.Label
		Me.Label88 = New System.Windows.Forms.Label
		Me.Label87 = New System.Windows.Forms.Label
		Me.Label86 = New System.Windows.Forms.Label
		Me.Label85 = New System.Windows.Forms.Label
		Me.Label84 = New System.Windows.Forms.Label
		Me.Label83 = New System.Windows.Forms.Label
		Me.Label82 = New System.Windows.Forms.Label
		Me.Label81 = New System.Windows.Forms.Label
		Me.Label80 = New System.Windows.Forms.Label
		Me.Label79 = New System.Windows.Forms.Label
		Me.Label78 = New System.Windows.Forms.Label
		Me.Label77 = New System.Windows.Forms.Label
		Me.Label76 = New System.Windows.Forms.Label
		Me.Label75 = New System.Windows.Forms.Label
		Me.Label74 = New System.Windows.Forms.Label
		Me.Label73 = New System.Windows.Forms.Label
		Me.Label72 = New System.Windows.Forms.Label
		Me.Label71 = New System.Windows.Forms.Label
		Me.Label70 = New System.Windows.Forms.Label
		Me.Label69 = New System.Windows.Forms.Label
		Me.Label68 = New System.Windows.Forms.Label
		Me.Label67 = New System.Windows.Forms.Label
		Me.Label18 = New System.Windows.Forms.Label
		Me.Label15 = New System.Windows.Forms.Label
		Me.Label66 = New System.Windows.Forms.Label
		Me.Label65 = New System.Windows.Forms.Label
		Me.Label64 = New System.Windows.Forms.Label
		Me.Label63 = New System.Windows.Forms.Label
		Me.Label62 = New System.Windows.Forms.Label
		Me.Label61 = New System.Windows.Forms.Label
		Me.Label60 = New System.Windows.Forms.Label
		Me.Label59 = New System.Windows.Forms.Label
		Me.Label58 = New System.Windows.Forms.Label
		Me.Label57 = New System.Windows.Forms.Label
		Me.Label20 = New System.Windows.Forms.Label
		Me.Label35 = New System.Windows.Forms.Label
		Me.Label100 = New System.Windows.Forms.Label
		Me.Label14 = New System.Windows.Forms.Label
		Me.Label10 = New System.Windows.Forms.Label
		Me.Label22 = New System.Windows.Forms.Label
		Me.Label56 = New System.Windows.Forms.Label
		Me.Label55 = New System.Windows.Forms.Label
		Me.Label54 = New System.Windows.Forms.Label
		Me.Label53 = New System.Windows.Forms.Label
		Me.Label52 = New System.Windows.Forms.Label
		Me.Label51 = New System.Windows.Forms.Label
		Me.Label50 = New System.Windows.Forms.Label
		Me.Label49 = New System.Windows.Forms.Label
		Me.Label48 = New System.Windows.Forms.Label
		Me.Label47 = New System.Windows.Forms.Label
		Me.Label46 = New System.Windows.Forms.Label
		Me.Label45 = New System.Windows.Forms.Label
		Me.Label44 = New System.Windows.Forms.Label
		Me.Label43 = New System.Windows.Forms.Label
		Me.Label42 = New System.Windows.Forms.Label
		Me.Label41 = New System.Windows.Forms.Label
		Me.Label40 = New System.Windows.Forms.Label
		Me.Label39 = New System.Windows.Forms.Label
		Me.Label38 = New System.Windows.Forms.Label
		Me.Label37 = New System.Windows.Forms.Label
		Me.Label36 = New System.Windows.Forms.Label
		Me.Label135 = New System.Windows.Forms.Label
		Me.Label34 = New System.Windows.Forms.Label
		Me.Label33 = New System.Windows.Forms.Label
		Me.Label32 = New System.Windows.Forms.Label
		Me.Label31 = New System.Windows.Forms.Label
		Me.Label30 = New System.Windows.Forms.Label
		Me.Label29 = New System.Windows.Forms.Label
		Me.Label28 = New System.Windows.Forms.Label
		Me.Label11 = New System.Windows.Forms.Label
		Me.Label27 = New System.Windows.Forms.Label
		Me.Label23 = New System.Windows.Forms.Label
		Me.Label19 = New System.Windows.Forms.Label
		Me.Label17 = New System.Windows.Forms.Label
		Me.Label16 = New System.Windows.Forms.Label
		Me.Label13 = New System.Windows.Forms.Label
		Me.Label12 = New System.Windows.Forms.Label
		Me.Label9 = New System.Windows.Forms.Label
		Me.Label8 = New System.Windows.Forms.Label
		Me.Label6 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.Text41 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.Text42 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.Text43 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
		Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
		Me.MainMenu1.SuspendLayout()
		CType(Me.Text41, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text42, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text43, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'Text7
		'
		Me.Text7.AcceptsReturn = True
		Me.Text7.BackColor = System.Drawing.SystemColors.Window
		Me.Text7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text7.Location = New System.Drawing.Point(112, 360)
		Me.Text7.MaxLength = 0
		Me.Text7.Name = "Text7"
		Me.Text7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text7.Size = New System.Drawing.Size(49, 19)
		Me.Text7.TabIndex = 7
		Me.Text7.Text = "FY1"
		Me.ToolTip1.SetToolTip(Me.Text7, "<=1 かつ >0")
		'
		'Text8
		'
		Me.Text8.AcceptsReturn = True
		Me.Text8.BackColor = System.Drawing.Color.White
		Me.Text8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text8.Location = New System.Drawing.Point(112, 384)
		Me.Text8.MaxLength = 0
		Me.Text8.Name = "Text8"
		Me.Text8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text8.Size = New System.Drawing.Size(49, 19)
		Me.Text8.TabIndex = 8
		Me.Text8.Text = "FY0"
		Me.ToolTip1.SetToolTip(Me.Text8, ">=0 かつ <1")
		'
		'Label25
		'
		Me.Label25.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label25.ForeColor = System.Drawing.Color.White
		Me.Label25.Location = New System.Drawing.Point(99, 120)
		Me.Label25.Name = "Label25"
		Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label25.Size = New System.Drawing.Size(62, 17)
		Me.Label25.TabIndex = 213
		Me.Label25.Text = ">吸収係数"
		Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.ToolTip1.SetToolTip(Me.Label25, "虚の屈折率か、吸収係数")
		'
		'Label4
		'
		Me.Label4.BackColor = System.Drawing.SystemColors.Control
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.Label4.Location = New System.Drawing.Point(32, 232)
		Me.Label4.Name = "Label4"
		Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label4.Size = New System.Drawing.Size(73, 17)
		Me.Label4.TabIndex = 206
		Me.Label4.Text = "始めの層 ="
		Me.ToolTip1.SetToolTip(Me.Label4, "入力値 > 1")
		'
		'Label26
		'
		Me.Label26.BackColor = System.Drawing.SystemColors.Control
		Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.Label26.Location = New System.Drawing.Point(32, 280)
		Me.Label26.Name = "Label26"
		Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label26.Size = New System.Drawing.Size(81, 17)
		Me.Label26.TabIndex = 134
		Me.Label26.Text = "繰返ペア数 ="
		Me.ToolTip1.SetToolTip(Me.Label26, "１ならば繰り返しは無いのと同じ")
		'
		'Label24
		'
		Me.Label24.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label24.ForeColor = System.Drawing.Color.White
		Me.Label24.Location = New System.Drawing.Point(32, 120)
		Me.Label24.Name = "Label24"
		Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label24.Size = New System.Drawing.Size(81, 17)
		Me.Label24.TabIndex = 93
		Me.Label24.Text = "屈折率(虚)<="
		Me.Label24.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.ToolTip1.SetToolTip(Me.Label24, "虚の屈折率か、吸収係数")
		'
		'Label21
		'
		Me.Label21.BackColor = System.Drawing.SystemColors.Control
		Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.Label21.Location = New System.Drawing.Point(32, 256)
		Me.Label21.Name = "Label21"
		Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label21.Size = New System.Drawing.Size(81, 17)
		Me.Label21.TabIndex = 88
		Me.Label21.Text = "終りの層 ="
		Me.ToolTip1.SetToolTip(Me.Label21, "入力値 < 層数")
		'
		'Label7
		'
		Me.Label7.BackColor = System.Drawing.SystemColors.Control
		Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.Location = New System.Drawing.Point(32, 144)
		Me.Label7.Name = "Label7"
		Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label7.Size = New System.Drawing.Size(81, 17)
		Me.Label7.TabIndex = 80
		Me.Label7.Text = "波　　長   ="
		Me.ToolTip1.SetToolTip(Me.Label7, "伝搬する光（電磁波）の真空中での波長")
		'
		'Label5
		'
		Me.Label5.BackColor = System.Drawing.SystemColors.Control
		Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.Location = New System.Drawing.Point(17, 179)
		Me.Label5.Name = "Label5"
		Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label5.Size = New System.Drawing.Size(103, 28)
		Me.Label5.TabIndex = 78
		Me.Label5.Text = "　　　　　　　層数 =" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(繰返の層数を除く)"
		Me.ToolTip1.SetToolTip(Me.Label5, "繰り返しの層を除く全層数")
		'
		'Text1
		'
		Me.Text1.AcceptsReturn = True
		Me.Text1.BackColor = System.Drawing.Color.White
		Me.Text1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text1.ForeColor = System.Drawing.Color.Black
		Me.Text1.Location = New System.Drawing.Point(0, 72)
		Me.Text1.MaxLength = 0
		Me.Text1.Multiline = True
		Me.Text1.Name = "Text1"
		Me.Text1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text1.Size = New System.Drawing.Size(201, 34)
		Me.Text1.TabIndex = 12
		Me.Text1.Text = "Comment"
		Me.ToolTip1.SetToolTip(Me.Text1, "コメントを入力します。計算結果には影響しません")
		'
		'MainMenu1
		'
		Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CoatFile, Me.CoatHelp})
		Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
		Me.MainMenu1.Name = "MainMenu1"
		Me.MainMenu1.Size = New System.Drawing.Size(752, 24)
		Me.MainMenu1.TabIndex = 304
		'
		'CoatFile
		'
		Me.CoatFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CoatRead, Me.CoatWrite, Me.CoatSp2, Me.CoatEnd})
		Me.CoatFile.Name = "CoatFile"
		Me.CoatFile.Size = New System.Drawing.Size(74, 20)
		Me.CoatFile.Text = "　ファイル(&F)"
		'
		'CoatRead
		'
		Me.CoatRead.Name = "CoatRead"
		Me.CoatRead.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
		Me.CoatRead.Size = New System.Drawing.Size(184, 22)
		Me.CoatRead.Text = "　ファイルの読込"
		'
		'CoatWrite
		'
		Me.CoatWrite.Name = "CoatWrite"
		Me.CoatWrite.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
		Me.CoatWrite.Size = New System.Drawing.Size(184, 22)
		Me.CoatWrite.Text = "　ファイルの保存"
		'
		'CoatSp2
		'
		Me.CoatSp2.Name = "CoatSp2"
		Me.CoatSp2.Size = New System.Drawing.Size(181, 6)
		'
		'CoatEnd
		'
		Me.CoatEnd.Name = "CoatEnd"
		Me.CoatEnd.Size = New System.Drawing.Size(184, 22)
		Me.CoatEnd.Text = "　終　　了"
		'
		'CoatHelp
		'
		Me.CoatHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CoatWay, Me.CoatSp, Me.CoatVer})
		Me.CoatHelp.Name = "CoatHelp"
		Me.CoatHelp.Size = New System.Drawing.Size(70, 20)
		Me.CoatHelp.Text = "　ヘルプ(&H)"
		'
		'CoatWay
		'
		Me.CoatWay.Name = "CoatWay"
		Me.CoatWay.ShortcutKeys = System.Windows.Forms.Keys.F1
		Me.CoatWay.Size = New System.Drawing.Size(139, 22)
		Me.CoatWay.Text = "使用法"
		'
		'CoatSp
		'
		Me.CoatSp.Name = "CoatSp"
		Me.CoatSp.Size = New System.Drawing.Size(136, 6)
		'
		'CoatVer
		'
		Me.CoatVer.Name = "CoatVer"
		Me.CoatVer.Size = New System.Drawing.Size(139, 22)
		Me.CoatVer.Text = "バージョン情報"
		'
		'Command19
		'
		Me.Command19.BackColor = System.Drawing.SystemColors.Control
		Me.Command19.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command19.Location = New System.Drawing.Point(672, 384)
		Me.Command19.Name = "Command19"
		Me.Command19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command19.Size = New System.Drawing.Size(44, 20)
		Me.Command19.TabIndex = 224
		Me.Command19.Text = "Save9"
		Me.Command19.UseVisualStyleBackColor = False
		'
		'_Text43_0
		'
		Me._Text43_0.AcceptsReturn = True
		Me._Text43_0.BackColor = System.Drawing.SystemColors.Window
		Me._Text43_0.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Text43_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text43_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text43.SetIndex(Me._Text43_0, CType(0, Short))
		Me._Text43_0.Location = New System.Drawing.Point(692, 680)
		Me._Text43_0.MaxLength = 0
		Me._Text43_0.Name = "_Text43_0"
		Me._Text43_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text43_0.Size = New System.Drawing.Size(57, 12)
		Me._Text43_0.TabIndex = 211
		Me._Text43_0.Text = "Text121"
		'
		'Text10
		'
		Me.Text10.AcceptsReturn = True
		Me.Text10.BackColor = System.Drawing.Color.White
		Me.Text10.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Text10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text10.Location = New System.Drawing.Point(0, 408)
		Me.Text10.MaxLength = 0
		Me.Text10.Name = "Text10"
		Me.Text10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text10.Size = New System.Drawing.Size(17, 12)
		Me.Text10.TabIndex = 209
		Me.Text10.Text = "XMAX"
		'
		'Text16
		'
		Me.Text16.AcceptsReturn = True
		Me.Text16.BackColor = System.Drawing.SystemColors.Window
		Me.Text16.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text16.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text16.Location = New System.Drawing.Point(112, 232)
		Me.Text16.MaxLength = 0
		Me.Text16.Name = "Text16"
		Me.Text16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text16.Size = New System.Drawing.Size(49, 19)
		Me.Text16.TabIndex = 4
		Me.Text16.Text = "IN1"
		'
		'_Text43_39
		'
		Me._Text43_39.AcceptsReturn = True
		Me._Text43_39.BackColor = System.Drawing.SystemColors.Window
		Me._Text43_39.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Text43_39.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text43_39.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text43.SetIndex(Me._Text43_39, CType(39, Short))
		Me._Text43_39.Location = New System.Drawing.Point(692, 691)
		Me._Text43_39.MaxLength = 0
		Me._Text43_39.Name = "_Text43_39"
		Me._Text43_39.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text43_39.Size = New System.Drawing.Size(57, 12)
		Me._Text43_39.TabIndex = 204
		Me._Text43_39.Text = "Text160"
		'
		'_Text43_38
		'
		Me._Text43_38.AcceptsReturn = True
		Me._Text43_38.BackColor = System.Drawing.SystemColors.Window
		Me._Text43_38.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text43_38.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text43.SetIndex(Me._Text43_38, CType(38, Short))
		Me._Text43_38.Location = New System.Drawing.Point(480, 664)
		Me._Text43_38.MaxLength = 0
		Me._Text43_38.Name = "_Text43_38"
		Me._Text43_38.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text43_38.Size = New System.Drawing.Size(57, 19)
		Me._Text43_38.TabIndex = 203
		Me._Text43_38.Text = "Text159"
		'
		'_Text43_37
		'
		Me._Text43_37.AcceptsReturn = True
		Me._Text43_37.BackColor = System.Drawing.SystemColors.Window
		Me._Text43_37.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text43_37.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text43.SetIndex(Me._Text43_37, CType(37, Short))
		Me._Text43_37.Location = New System.Drawing.Point(480, 648)
		Me._Text43_37.MaxLength = 0
		Me._Text43_37.Name = "_Text43_37"
		Me._Text43_37.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text43_37.Size = New System.Drawing.Size(57, 19)
		Me._Text43_37.TabIndex = 202
		Me._Text43_37.Text = "Text158"
		'
		'_Text43_36
		'
		Me._Text43_36.AcceptsReturn = True
		Me._Text43_36.BackColor = System.Drawing.SystemColors.Window
		Me._Text43_36.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text43_36.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text43.SetIndex(Me._Text43_36, CType(36, Short))
		Me._Text43_36.Location = New System.Drawing.Point(480, 632)
		Me._Text43_36.MaxLength = 0
		Me._Text43_36.Name = "_Text43_36"
		Me._Text43_36.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text43_36.Size = New System.Drawing.Size(57, 19)
		Me._Text43_36.TabIndex = 201
		Me._Text43_36.Text = "Text157"
		'
		'_Text43_35
		'
		Me._Text43_35.AcceptsReturn = True
		Me._Text43_35.BackColor = System.Drawing.SystemColors.Window
		Me._Text43_35.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text43_35.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text43.SetIndex(Me._Text43_35, CType(35, Short))
		Me._Text43_35.Location = New System.Drawing.Point(480, 616)
		Me._Text43_35.MaxLength = 0
		Me._Text43_35.Name = "_Text43_35"
		Me._Text43_35.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text43_35.Size = New System.Drawing.Size(57, 19)
		Me._Text43_35.TabIndex = 200
		Me._Text43_35.Text = "Text156"
		'
		'_Text43_34
		'
		Me._Text43_34.AcceptsReturn = True
		Me._Text43_34.BackColor = System.Drawing.SystemColors.Window
		Me._Text43_34.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text43_34.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text43.SetIndex(Me._Text43_34, CType(34, Short))
		Me._Text43_34.Location = New System.Drawing.Point(480, 600)
		Me._Text43_34.MaxLength = 0
		Me._Text43_34.Name = "_Text43_34"
		Me._Text43_34.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text43_34.Size = New System.Drawing.Size(57, 19)
		Me._Text43_34.TabIndex = 199
		Me._Text43_34.Text = "Text155"
		'
		'_Text43_33
		'
		Me._Text43_33.AcceptsReturn = True
		Me._Text43_33.BackColor = System.Drawing.SystemColors.Window
		Me._Text43_33.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text43_33.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text43.SetIndex(Me._Text43_33, CType(33, Short))
		Me._Text43_33.Location = New System.Drawing.Point(480, 584)
		Me._Text43_33.MaxLength = 0
		Me._Text43_33.Name = "_Text43_33"
		Me._Text43_33.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text43_33.Size = New System.Drawing.Size(57, 19)
		Me._Text43_33.TabIndex = 198
		Me._Text43_33.Text = "Text154"
		'
		'_Text43_32
		'
		Me._Text43_32.AcceptsReturn = True
		Me._Text43_32.BackColor = System.Drawing.SystemColors.Window
		Me._Text43_32.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text43_32.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text43.SetIndex(Me._Text43_32, CType(32, Short))
		Me._Text43_32.Location = New System.Drawing.Point(480, 568)
		Me._Text43_32.MaxLength = 0
		Me._Text43_32.Name = "_Text43_32"
		Me._Text43_32.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text43_32.Size = New System.Drawing.Size(57, 19)
		Me._Text43_32.TabIndex = 197
		Me._Text43_32.Text = "Text153"
		'
		'_Text43_31
		'
		Me._Text43_31.AcceptsReturn = True
		Me._Text43_31.BackColor = System.Drawing.SystemColors.Window
		Me._Text43_31.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text43_31.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text43.SetIndex(Me._Text43_31, CType(31, Short))
		Me._Text43_31.Location = New System.Drawing.Point(480, 552)
		Me._Text43_31.MaxLength = 0
		Me._Text43_31.Name = "_Text43_31"
		Me._Text43_31.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text43_31.Size = New System.Drawing.Size(57, 19)
		Me._Text43_31.TabIndex = 196
		Me._Text43_31.Text = "Text152"
		'
		'_Text43_30
		'
		Me._Text43_30.AcceptsReturn = True
		Me._Text43_30.BackColor = System.Drawing.SystemColors.Window
		Me._Text43_30.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text43_30.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text43.SetIndex(Me._Text43_30, CType(30, Short))
		Me._Text43_30.Location = New System.Drawing.Point(480, 536)
		Me._Text43_30.MaxLength = 0
		Me._Text43_30.Name = "_Text43_30"
		Me._Text43_30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text43_30.Size = New System.Drawing.Size(57, 19)
		Me._Text43_30.TabIndex = 195
		Me._Text43_30.Text = "Text151"
		'
		'_Text43_29
		'
		Me._Text43_29.AcceptsReturn = True
		Me._Text43_29.BackColor = System.Drawing.SystemColors.Window
		Me._Text43_29.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text43_29.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text43.SetIndex(Me._Text43_29, CType(29, Short))
		Me._Text43_29.Location = New System.Drawing.Point(480, 520)
		Me._Text43_29.MaxLength = 0
		Me._Text43_29.Name = "_Text43_29"
		Me._Text43_29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text43_29.Size = New System.Drawing.Size(57, 19)
		Me._Text43_29.TabIndex = 194
		Me._Text43_29.Text = "Text150"
		'
		'_Text43_28
		'
		Me._Text43_28.AcceptsReturn = True
		Me._Text43_28.BackColor = System.Drawing.SystemColors.Window
		Me._Text43_28.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text43_28.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text43.SetIndex(Me._Text43_28, CType(28, Short))
		Me._Text43_28.Location = New System.Drawing.Point(480, 504)
		Me._Text43_28.MaxLength = 0
		Me._Text43_28.Name = "_Text43_28"
		Me._Text43_28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text43_28.Size = New System.Drawing.Size(57, 19)
		Me._Text43_28.TabIndex = 193
		Me._Text43_28.Text = "Text149"
		'
		'_Text43_27
		'
		Me._Text43_27.AcceptsReturn = True
		Me._Text43_27.BackColor = System.Drawing.SystemColors.Window
		Me._Text43_27.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text43_27.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text43.SetIndex(Me._Text43_27, CType(27, Short))
		Me._Text43_27.Location = New System.Drawing.Point(480, 488)
		Me._Text43_27.MaxLength = 0
		Me._Text43_27.Name = "_Text43_27"
		Me._Text43_27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text43_27.Size = New System.Drawing.Size(57, 19)
		Me._Text43_27.TabIndex = 192
		Me._Text43_27.Text = "Text148"
		'
		'_Text43_26
		'
		Me._Text43_26.AcceptsReturn = True
		Me._Text43_26.BackColor = System.Drawing.SystemColors.Window
		Me._Text43_26.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text43_26.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text43.SetIndex(Me._Text43_26, CType(26, Short))
		Me._Text43_26.Location = New System.Drawing.Point(480, 472)
		Me._Text43_26.MaxLength = 0
		Me._Text43_26.Name = "_Text43_26"
		Me._Text43_26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text43_26.Size = New System.Drawing.Size(57, 19)
		Me._Text43_26.TabIndex = 191
		Me._Text43_26.Text = "Text147"
		'
		'_Text43_25
		'
		Me._Text43_25.AcceptsReturn = True
		Me._Text43_25.BackColor = System.Drawing.SystemColors.Window
		Me._Text43_25.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text43_25.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text43.SetIndex(Me._Text43_25, CType(25, Short))
		Me._Text43_25.Location = New System.Drawing.Point(480, 456)
		Me._Text43_25.MaxLength = 0
		Me._Text43_25.Name = "_Text43_25"
		Me._Text43_25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text43_25.Size = New System.Drawing.Size(57, 19)
		Me._Text43_25.TabIndex = 190
		Me._Text43_25.Text = "Text146"
		'
		'_Text43_24
		'
		Me._Text43_24.AcceptsReturn = True
		Me._Text43_24.BackColor = System.Drawing.SystemColors.Window
		Me._Text43_24.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text43_24.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text43.SetIndex(Me._Text43_24, CType(24, Short))
		Me._Text43_24.Location = New System.Drawing.Point(480, 440)
		Me._Text43_24.MaxLength = 0
		Me._Text43_24.Name = "_Text43_24"
		Me._Text43_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text43_24.Size = New System.Drawing.Size(57, 19)
		Me._Text43_24.TabIndex = 189
		Me._Text43_24.Text = "Text145"
		'
		'_Text43_23
		'
		Me._Text43_23.AcceptsReturn = True
		Me._Text43_23.BackColor = System.Drawing.SystemColors.Window
		Me._Text43_23.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text43_23.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text43.SetIndex(Me._Text43_23, CType(23, Short))
		Me._Text43_23.Location = New System.Drawing.Point(480, 424)
		Me._Text43_23.MaxLength = 0
		Me._Text43_23.Name = "_Text43_23"
		Me._Text43_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text43_23.Size = New System.Drawing.Size(57, 19)
		Me._Text43_23.TabIndex = 188
		Me._Text43_23.Text = "Text144"
		'
		'_Text43_22
		'
		Me._Text43_22.AcceptsReturn = True
		Me._Text43_22.BackColor = System.Drawing.SystemColors.Window
		Me._Text43_22.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text43_22.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text43.SetIndex(Me._Text43_22, CType(22, Short))
		Me._Text43_22.Location = New System.Drawing.Point(480, 408)
		Me._Text43_22.MaxLength = 0
		Me._Text43_22.Name = "_Text43_22"
		Me._Text43_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text43_22.Size = New System.Drawing.Size(57, 19)
		Me._Text43_22.TabIndex = 187
		Me._Text43_22.Text = "Text143"
		'
		'_Text43_21
		'
		Me._Text43_21.AcceptsReturn = True
		Me._Text43_21.BackColor = System.Drawing.SystemColors.Window
		Me._Text43_21.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text43_21.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text43.SetIndex(Me._Text43_21, CType(21, Short))
		Me._Text43_21.Location = New System.Drawing.Point(480, 392)
		Me._Text43_21.MaxLength = 0
		Me._Text43_21.Name = "_Text43_21"
		Me._Text43_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text43_21.Size = New System.Drawing.Size(57, 19)
		Me._Text43_21.TabIndex = 186
		Me._Text43_21.Text = "Text142"
		'
		'_Text43_20
		'
		Me._Text43_20.AcceptsReturn = True
		Me._Text43_20.BackColor = System.Drawing.SystemColors.Window
		Me._Text43_20.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text43_20.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text43.SetIndex(Me._Text43_20, CType(20, Short))
		Me._Text43_20.Location = New System.Drawing.Point(480, 376)
		Me._Text43_20.MaxLength = 0
		Me._Text43_20.Name = "_Text43_20"
		Me._Text43_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text43_20.Size = New System.Drawing.Size(57, 19)
		Me._Text43_20.TabIndex = 185
		Me._Text43_20.Text = "Text141"
		'
		'_Text43_19
		'
		Me._Text43_19.AcceptsReturn = True
		Me._Text43_19.BackColor = System.Drawing.SystemColors.Window
		Me._Text43_19.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text43_19.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text43.SetIndex(Me._Text43_19, CType(19, Short))
		Me._Text43_19.Location = New System.Drawing.Point(480, 360)
		Me._Text43_19.MaxLength = 0
		Me._Text43_19.Name = "_Text43_19"
		Me._Text43_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text43_19.Size = New System.Drawing.Size(57, 19)
		Me._Text43_19.TabIndex = 184
		Me._Text43_19.Text = "Text140"
		'
		'_Text43_18
		'
		Me._Text43_18.AcceptsReturn = True
		Me._Text43_18.BackColor = System.Drawing.SystemColors.Window
		Me._Text43_18.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text43_18.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text43.SetIndex(Me._Text43_18, CType(18, Short))
		Me._Text43_18.Location = New System.Drawing.Point(480, 344)
		Me._Text43_18.MaxLength = 0
		Me._Text43_18.Name = "_Text43_18"
		Me._Text43_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text43_18.Size = New System.Drawing.Size(57, 19)
		Me._Text43_18.TabIndex = 183
		Me._Text43_18.Text = "Text139"
		'
		'_Text43_17
		'
		Me._Text43_17.AcceptsReturn = True
		Me._Text43_17.BackColor = System.Drawing.SystemColors.Window
		Me._Text43_17.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text43_17.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text43.SetIndex(Me._Text43_17, CType(17, Short))
		Me._Text43_17.Location = New System.Drawing.Point(480, 328)
		Me._Text43_17.MaxLength = 0
		Me._Text43_17.Name = "_Text43_17"
		Me._Text43_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text43_17.Size = New System.Drawing.Size(57, 19)
		Me._Text43_17.TabIndex = 182
		Me._Text43_17.Text = "Text138"
		'
		'_Text43_16
		'
		Me._Text43_16.AcceptsReturn = True
		Me._Text43_16.BackColor = System.Drawing.SystemColors.Window
		Me._Text43_16.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text43_16.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text43.SetIndex(Me._Text43_16, CType(16, Short))
		Me._Text43_16.Location = New System.Drawing.Point(480, 312)
		Me._Text43_16.MaxLength = 0
		Me._Text43_16.Name = "_Text43_16"
		Me._Text43_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text43_16.Size = New System.Drawing.Size(57, 19)
		Me._Text43_16.TabIndex = 181
		Me._Text43_16.Text = "Text137"
		'
		'_Text43_15
		'
		Me._Text43_15.AcceptsReturn = True
		Me._Text43_15.BackColor = System.Drawing.SystemColors.Window
		Me._Text43_15.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text43_15.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text43.SetIndex(Me._Text43_15, CType(15, Short))
		Me._Text43_15.Location = New System.Drawing.Point(480, 296)
		Me._Text43_15.MaxLength = 0
		Me._Text43_15.Name = "_Text43_15"
		Me._Text43_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text43_15.Size = New System.Drawing.Size(57, 19)
		Me._Text43_15.TabIndex = 180
		Me._Text43_15.Text = "Text136"
		'
		'_Text43_14
		'
		Me._Text43_14.AcceptsReturn = True
		Me._Text43_14.BackColor = System.Drawing.SystemColors.Window
		Me._Text43_14.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text43_14.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text43.SetIndex(Me._Text43_14, CType(14, Short))
		Me._Text43_14.Location = New System.Drawing.Point(480, 280)
		Me._Text43_14.MaxLength = 0
		Me._Text43_14.Name = "_Text43_14"
		Me._Text43_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text43_14.Size = New System.Drawing.Size(57, 19)
		Me._Text43_14.TabIndex = 179
		Me._Text43_14.Text = "Text135"
		'
		'_Text43_13
		'
		Me._Text43_13.AcceptsReturn = True
		Me._Text43_13.BackColor = System.Drawing.SystemColors.Window
		Me._Text43_13.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text43_13.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text43.SetIndex(Me._Text43_13, CType(13, Short))
		Me._Text43_13.Location = New System.Drawing.Point(480, 264)
		Me._Text43_13.MaxLength = 0
		Me._Text43_13.Name = "_Text43_13"
		Me._Text43_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text43_13.Size = New System.Drawing.Size(57, 19)
		Me._Text43_13.TabIndex = 178
		Me._Text43_13.Text = "Text134"
		'
		'_Text43_12
		'
		Me._Text43_12.AcceptsReturn = True
		Me._Text43_12.BackColor = System.Drawing.SystemColors.Window
		Me._Text43_12.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text43_12.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text43.SetIndex(Me._Text43_12, CType(12, Short))
		Me._Text43_12.Location = New System.Drawing.Point(480, 248)
		Me._Text43_12.MaxLength = 0
		Me._Text43_12.Name = "_Text43_12"
		Me._Text43_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text43_12.Size = New System.Drawing.Size(57, 19)
		Me._Text43_12.TabIndex = 177
		Me._Text43_12.Text = "Text133"
		'
		'_Text43_11
		'
		Me._Text43_11.AcceptsReturn = True
		Me._Text43_11.BackColor = System.Drawing.SystemColors.Window
		Me._Text43_11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text43_11.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text43.SetIndex(Me._Text43_11, CType(11, Short))
		Me._Text43_11.Location = New System.Drawing.Point(480, 232)
		Me._Text43_11.MaxLength = 0
		Me._Text43_11.Name = "_Text43_11"
		Me._Text43_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text43_11.Size = New System.Drawing.Size(57, 19)
		Me._Text43_11.TabIndex = 176
		Me._Text43_11.Text = "Text132"
		'
		'_Text43_10
		'
		Me._Text43_10.AcceptsReturn = True
		Me._Text43_10.BackColor = System.Drawing.SystemColors.Window
		Me._Text43_10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text43_10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text43.SetIndex(Me._Text43_10, CType(10, Short))
		Me._Text43_10.Location = New System.Drawing.Point(480, 216)
		Me._Text43_10.MaxLength = 0
		Me._Text43_10.Name = "_Text43_10"
		Me._Text43_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text43_10.Size = New System.Drawing.Size(57, 19)
		Me._Text43_10.TabIndex = 175
		Me._Text43_10.Text = "Text131"
		'
		'_Text43_9
		'
		Me._Text43_9.AcceptsReturn = True
		Me._Text43_9.BackColor = System.Drawing.SystemColors.Window
		Me._Text43_9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text43_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text43.SetIndex(Me._Text43_9, CType(9, Short))
		Me._Text43_9.Location = New System.Drawing.Point(480, 200)
		Me._Text43_9.MaxLength = 0
		Me._Text43_9.Name = "_Text43_9"
		Me._Text43_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text43_9.Size = New System.Drawing.Size(57, 19)
		Me._Text43_9.TabIndex = 174
		Me._Text43_9.Text = "Text130"
		'
		'_Text43_8
		'
		Me._Text43_8.AcceptsReturn = True
		Me._Text43_8.BackColor = System.Drawing.SystemColors.Window
		Me._Text43_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text43_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text43.SetIndex(Me._Text43_8, CType(8, Short))
		Me._Text43_8.Location = New System.Drawing.Point(480, 184)
		Me._Text43_8.MaxLength = 0
		Me._Text43_8.Name = "_Text43_8"
		Me._Text43_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text43_8.Size = New System.Drawing.Size(57, 19)
		Me._Text43_8.TabIndex = 173
		Me._Text43_8.Text = "Text129"
		'
		'_Text43_7
		'
		Me._Text43_7.AcceptsReturn = True
		Me._Text43_7.BackColor = System.Drawing.SystemColors.Window
		Me._Text43_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text43_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text43.SetIndex(Me._Text43_7, CType(7, Short))
		Me._Text43_7.Location = New System.Drawing.Point(480, 168)
		Me._Text43_7.MaxLength = 0
		Me._Text43_7.Name = "_Text43_7"
		Me._Text43_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text43_7.Size = New System.Drawing.Size(57, 19)
		Me._Text43_7.TabIndex = 172
		Me._Text43_7.Text = "Text128"
		'
		'_Text43_6
		'
		Me._Text43_6.AcceptsReturn = True
		Me._Text43_6.BackColor = System.Drawing.SystemColors.Window
		Me._Text43_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text43_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text43.SetIndex(Me._Text43_6, CType(6, Short))
		Me._Text43_6.Location = New System.Drawing.Point(480, 152)
		Me._Text43_6.MaxLength = 0
		Me._Text43_6.Name = "_Text43_6"
		Me._Text43_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text43_6.Size = New System.Drawing.Size(57, 19)
		Me._Text43_6.TabIndex = 171
		Me._Text43_6.Text = "Text127"
		'
		'_Text43_5
		'
		Me._Text43_5.AcceptsReturn = True
		Me._Text43_5.BackColor = System.Drawing.SystemColors.Window
		Me._Text43_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text43_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text43.SetIndex(Me._Text43_5, CType(5, Short))
		Me._Text43_5.Location = New System.Drawing.Point(480, 136)
		Me._Text43_5.MaxLength = 0
		Me._Text43_5.Name = "_Text43_5"
		Me._Text43_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text43_5.Size = New System.Drawing.Size(57, 19)
		Me._Text43_5.TabIndex = 170
		Me._Text43_5.Text = "Text126"
		'
		'_Text43_4
		'
		Me._Text43_4.AcceptsReturn = True
		Me._Text43_4.BackColor = System.Drawing.SystemColors.Window
		Me._Text43_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text43_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text43.SetIndex(Me._Text43_4, CType(4, Short))
		Me._Text43_4.Location = New System.Drawing.Point(480, 120)
		Me._Text43_4.MaxLength = 0
		Me._Text43_4.Name = "_Text43_4"
		Me._Text43_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text43_4.Size = New System.Drawing.Size(57, 19)
		Me._Text43_4.TabIndex = 169
		Me._Text43_4.Text = "Text125"
		'
		'_Text43_3
		'
		Me._Text43_3.AcceptsReturn = True
		Me._Text43_3.BackColor = System.Drawing.SystemColors.Window
		Me._Text43_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text43_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text43.SetIndex(Me._Text43_3, CType(3, Short))
		Me._Text43_3.Location = New System.Drawing.Point(480, 104)
		Me._Text43_3.MaxLength = 0
		Me._Text43_3.Name = "_Text43_3"
		Me._Text43_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text43_3.Size = New System.Drawing.Size(57, 19)
		Me._Text43_3.TabIndex = 168
		Me._Text43_3.Text = "Text124"
		'
		'_Text43_2
		'
		Me._Text43_2.AcceptsReturn = True
		Me._Text43_2.BackColor = System.Drawing.SystemColors.Window
		Me._Text43_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text43_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text43.SetIndex(Me._Text43_2, CType(2, Short))
		Me._Text43_2.Location = New System.Drawing.Point(480, 88)
		Me._Text43_2.MaxLength = 0
		Me._Text43_2.Name = "_Text43_2"
		Me._Text43_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text43_2.Size = New System.Drawing.Size(57, 19)
		Me._Text43_2.TabIndex = 167
		Me._Text43_2.Text = "Text123"
		'
		'_Text43_1
		'
		Me._Text43_1.AcceptsReturn = True
		Me._Text43_1.BackColor = System.Drawing.SystemColors.Window
		Me._Text43_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text43_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text43.SetIndex(Me._Text43_1, CType(1, Short))
		Me._Text43_1.Location = New System.Drawing.Point(480, 72)
		Me._Text43_1.MaxLength = 0
		Me._Text43_1.Name = "_Text43_1"
		Me._Text43_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text43_1.Size = New System.Drawing.Size(57, 19)
		Me._Text43_1.TabIndex = 166
		Me._Text43_1.Text = "Text122"
		'
		'_Text42_39
		'
		Me._Text42_39.AcceptsReturn = True
		Me._Text42_39.BackColor = System.Drawing.SystemColors.Window
		Me._Text42_39.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text42_39.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text42.SetIndex(Me._Text42_39, CType(39, Short))
		Me._Text42_39.Location = New System.Drawing.Point(368, 680)
		Me._Text42_39.MaxLength = 0
		Me._Text42_39.Name = "_Text42_39"
		Me._Text42_39.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text42_39.Size = New System.Drawing.Size(57, 19)
		Me._Text42_39.TabIndex = 133
		Me._Text42_39.Text = "Text120"
		'
		'_Text42_38
		'
		Me._Text42_38.AcceptsReturn = True
		Me._Text42_38.BackColor = System.Drawing.SystemColors.Window
		Me._Text42_38.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text42_38.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text42.SetIndex(Me._Text42_38, CType(38, Short))
		Me._Text42_38.Location = New System.Drawing.Point(368, 664)
		Me._Text42_38.MaxLength = 0
		Me._Text42_38.Name = "_Text42_38"
		InitializeComponentPart2()
		InitializeComponentPart3()
		InitializeComponentPart4()
		InitializeComponentPart5()
	End Sub
	
#End Region 
End Class
