<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frmgeoworld
#Region "Windows フォーム デザイナで生成されたコード "

	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'この呼び出しは Windows フォーム デザイナで必要です。
		InitializeComponent()
	End Sub
	'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Windows フォーム デザイナで必要です。
	Private components As System.ComponentModel.IContainer
	Public WithEvents ENDD As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents MainMenu1 As System.Windows.Forms.MenuStrip
	Public WithEvents _kencg_3 As System.Windows.Forms.PictureBox
	Public WithEvents _kencg_6 As System.Windows.Forms.PictureBox
	Public WithEvents _kencg_5 As System.Windows.Forms.PictureBox
	Public WithEvents _kencg_4 As System.Windows.Forms.PictureBox
	Public WithEvents _kencg_2 As System.Windows.Forms.PictureBox
	Public WithEvents _kencg_1 As System.Windows.Forms.PictureBox
	Public WithEvents kencg As Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray
	Public WithEvents kenna As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
	'Windows フォーム デザイナを使用して変更できます。
	'コード エディタを使って変更しないでください。
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
Me.components = New System.ComponentModel.Container
Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frmgeoworld))
Me.MainMenu1 = New System.Windows.Forms.MenuStrip
Me.ENDD = New System.Windows.Forms.ToolStripMenuItem
Me._kencg_3 = New System.Windows.Forms.PictureBox
Me._kencg_6 = New System.Windows.Forms.PictureBox
Me._kencg_5 = New System.Windows.Forms.PictureBox
Me._kencg_4 = New System.Windows.Forms.PictureBox
Me._kencg_2 = New System.Windows.Forms.PictureBox
Me._kencg_1 = New System.Windows.Forms.PictureBox
Me.kencg = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(Me.components)
Me.kenna = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
Me.keng3 = New System.Windows.Forms.PictureBox
Me.keng4 = New System.Windows.Forms.PictureBox
Me.keng6 = New System.Windows.Forms.PictureBox
Me.keng5 = New System.Windows.Forms.PictureBox
Me.keng2 = New System.Windows.Forms.PictureBox
Me.keng1 = New System.Windows.Forms.PictureBox
Me.ComboBox1 = New System.Windows.Forms.ComboBox
Me.Label1 = New System.Windows.Forms.Label
Me.esasia = New System.Windows.Forms.Label
Me.wasia = New System.Windows.Forms.Label
Me.russia = New System.Windows.Forms.Label
Me.esasiacg = New System.Windows.Forms.PictureBox
Me.wasiacg = New System.Windows.Forms.PictureBox
Me.russiacg = New System.Windows.Forms.PictureBox
Me.MainMenu1.SuspendLayout()
CType(Me._kencg_3, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me._kencg_6, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me._kencg_5, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me._kencg_4, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me._kencg_2, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me._kencg_1, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.kencg, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.kenna, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.keng3, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.keng4, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.keng6, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.keng5, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.keng2, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.keng1, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.esasiacg, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.wasiacg, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.russiacg, System.ComponentModel.ISupportInitialize).BeginInit()
Me.SuspendLayout()
'
'MainMenu1
'
Me.MainMenu1.BackColor = System.Drawing.Color.White
Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ENDD})
Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
Me.MainMenu1.Name = "MainMenu1"
Me.MainMenu1.Size = New System.Drawing.Size(720, 24)
Me.MainMenu1.TabIndex = 117
'
'ENDD
'
Me.ENDD.Name = "ENDD"
Me.ENDD.Size = New System.Drawing.Size(56, 20)
Me.ENDD.Text = "終了(&X)"
'
'_kencg_3
'
Me._kencg_3.BackColor = System.Drawing.Color.Transparent
Me._kencg_3.Cursor = System.Windows.Forms.Cursors.Default
Me._kencg_3.Image = CType(resources.GetObject("_kencg_3.Image"), System.Drawing.Image)
Me.kencg.SetIndex(Me._kencg_3, CType(8, Short))
Me._kencg_3.Location = New System.Drawing.Point(610, 294)
Me._kencg_3.Name = "_kencg_3"
Me._kencg_3.Size = New System.Drawing.Size(106, 150)
Me._kencg_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
Me._kencg_3.TabIndex = 100
Me._kencg_3.TabStop = False
'
'_kencg_6
'
Me._kencg_6.BackColor = System.Drawing.Color.Transparent
Me._kencg_6.Cursor = System.Windows.Forms.Cursors.Default
Me._kencg_6.Image = CType(resources.GetObject("_kencg_6.Image"), System.Drawing.Image)
Me.kencg.SetIndex(Me._kencg_6, CType(6, Short))
Me._kencg_6.Location = New System.Drawing.Point(281, 319)
Me._kencg_6.Name = "_kencg_6"
Me._kencg_6.Size = New System.Drawing.Size(133, 101)
Me._kencg_6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
Me._kencg_6.TabIndex = 102
Me._kencg_6.TabStop = False
'
'_kencg_5
'
Me._kencg_5.BackColor = System.Drawing.Color.Transparent
Me._kencg_5.Cursor = System.Windows.Forms.Cursors.Default
Me._kencg_5.Image = CType(resources.GetObject("_kencg_5.Image"), System.Drawing.Image)
Me.kencg.SetIndex(Me._kencg_5, CType(5, Short))
Me._kencg_5.Location = New System.Drawing.Point(442, 84)
Me._kencg_5.Name = "_kencg_5"
Me._kencg_5.Size = New System.Drawing.Size(278, 219)
Me._kencg_5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
Me._kencg_5.TabIndex = 103
Me._kencg_5.TabStop = False
'
'_kencg_4
'
Me._kencg_4.BackColor = System.Drawing.Color.Transparent
Me._kencg_4.Cursor = System.Windows.Forms.Cursors.Default
Me._kencg_4.Image = CType(resources.GetObject("_kencg_4.Image"), System.Drawing.Image)
Me.kencg.SetIndex(Me._kencg_4, CType(4, Short))
Me._kencg_4.Location = New System.Drawing.Point(7, 96)
Me._kencg_4.Name = "_kencg_4"
Me._kencg_4.Size = New System.Drawing.Size(185, 143)
Me._kencg_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
Me._kencg_4.TabIndex = 104
Me._kencg_4.TabStop = False
'
'_kencg_2
'
Me._kencg_2.BackColor = System.Drawing.Color.Transparent
Me._kencg_2.Cursor = System.Windows.Forms.Cursors.Default
Me._kencg_2.Image = CType(resources.GetObject("_kencg_2.Image"), System.Drawing.Image)
Me.kencg.SetIndex(Me._kencg_2, CType(2, Short))
Me._kencg_2.Location = New System.Drawing.Point(105, 112)
Me._kencg_2.Name = "_kencg_2"
Me._kencg_2.Size = New System.Drawing.Size(333, 222)
Me._kencg_2.TabIndex = 106
Me._kencg_2.TabStop = False
'
'_kencg_1
'
Me._kencg_1.BackColor = System.Drawing.Color.Transparent
Me._kencg_1.Cursor = System.Windows.Forms.Cursors.Default
Me._kencg_1.Image = CType(resources.GetObject("_kencg_1.Image"), System.Drawing.Image)
Me.kencg.SetIndex(Me._kencg_1, CType(1, Short))
Me._kencg_1.Location = New System.Drawing.Point(17, 237)
Me._kencg_1.Name = "_kencg_1"
Me._kencg_1.Size = New System.Drawing.Size(137, 154)
Me._kencg_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
Me._kencg_1.TabIndex = 107
Me._kencg_1.TabStop = False
'
'keng3
'
Me.keng3.BackColor = System.Drawing.Color.Transparent
Me.keng3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
Me.keng3.Image = CType(resources.GetObject("keng3.Image"), System.Drawing.Image)
Me.keng3.Location = New System.Drawing.Point(622, 298)
Me.keng3.Name = "keng3"
Me.keng3.Size = New System.Drawing.Size(98, 146)
Me.keng3.TabIndex = 164
Me.keng3.TabStop = False
'
'keng4
'
Me.keng4.BackColor = System.Drawing.Color.Transparent
Me.keng4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
Me.keng4.Image = CType(resources.GetObject("keng4.Image"), System.Drawing.Image)
Me.keng4.Location = New System.Drawing.Point(0, 100)
Me.keng4.Name = "keng4"
Me.keng4.Size = New System.Drawing.Size(154, 141)
Me.keng4.TabIndex = 165
Me.keng4.TabStop = False
'
'keng6
'
Me.keng6.BackColor = System.Drawing.Color.Transparent
Me.keng6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
Me.keng6.Image = CType(resources.GetObject("keng6.Image"), System.Drawing.Image)
Me.keng6.Location = New System.Drawing.Point(281, 340)
Me.keng6.Name = "keng6"
Me.keng6.Size = New System.Drawing.Size(133, 80)
Me.keng6.TabIndex = 166
Me.keng6.TabStop = False
'
'keng5
'
Me.keng5.BackColor = System.Drawing.Color.Transparent
Me.keng5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
Me.keng5.Image = CType(resources.GetObject("keng5.Image"), System.Drawing.Image)
Me.keng5.Location = New System.Drawing.Point(454, 107)
Me.keng5.Name = "keng5"
Me.keng5.Size = New System.Drawing.Size(238, 192)
Me.keng5.TabIndex = 167
Me.keng5.TabStop = False
'
'keng2
'
Me.keng2.BackColor = System.Drawing.Color.Transparent
Me.keng2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
Me.keng2.Image = CType(resources.GetObject("keng2.Image"), System.Drawing.Image)
Me.keng2.Location = New System.Drawing.Point(160, 112)
Me.keng2.Name = "keng2"
Me.keng2.Size = New System.Drawing.Size(278, 209)
Me.keng2.TabIndex = 168
Me.keng2.TabStop = False
'
'keng1
'
Me.keng1.BackColor = System.Drawing.Color.Transparent
Me.keng1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
Me.keng1.Image = CType(resources.GetObject("keng1.Image"), System.Drawing.Image)
Me.keng1.Location = New System.Drawing.Point(18, 247)
Me.keng1.Name = "keng1"
Me.keng1.Size = New System.Drawing.Size(105, 144)
Me.keng1.TabIndex = 170
Me.keng1.TabStop = False
'
'ComboBox1
'
Me.ComboBox1.DropDownHeight = 300
Me.ComboBox1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
Me.ComboBox1.FormattingEnabled = True
Me.ComboBox1.IntegralHeight = False
Me.ComboBox1.Items.AddRange(New Object() {"マップ１", "マップ２", "マップ３", "マップ４", "マップ５", "マップ６", "マップ７", "マップ８", "マップ９", "マップ10", "マップ11", "マップ12", "マップ13", "マップ14", "マップ15", "マップ16", "マップ17", "マップ18", "マップ19", "マップ20"})
Me.ComboBox1.Location = New System.Drawing.Point(12, 49)
Me.ComboBox1.Name = "ComboBox1"
Me.ComboBox1.Size = New System.Drawing.Size(74, 21)
Me.ComboBox1.TabIndex = 185
Me.ComboBox1.Text = "クリック→"
'
'Label1
'
Me.Label1.AutoSize = True
Me.Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
Me.Label1.Location = New System.Drawing.Point(5, 34)
Me.Label1.Name = "Label1"
Me.Label1.Size = New System.Drawing.Size(90, 12)
Me.Label1.TabIndex = 186
Me.Label1.Text = "オリジナルマップ"
'
'esasia
'
Me.esasia.AllowDrop = True
Me.esasia.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
Me.esasia.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
Me.esasia.Location = New System.Drawing.Point(313, 284)
Me.esasia.Name = "esasia"
Me.esasia.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
Me.esasia.Size = New System.Drawing.Size(68, 15)
Me.esasia.TabIndex = 187
Me.esasia.Text = "東南アジア"
'
'wasia
'
Me.wasia.AllowDrop = True
Me.wasia.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
Me.wasia.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
Me.wasia.Location = New System.Drawing.Point(151, 294)
Me.wasia.Name = "wasia"
Me.wasia.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
Me.wasia.Size = New System.Drawing.Size(53, 15)
Me.wasia.TabIndex = 188
Me.wasia.Text = "西アジア"
'
'russia
'
Me.russia.AllowDrop = True
Me.russia.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
Me.russia.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
Me.russia.Location = New System.Drawing.Point(238, 160)
Me.russia.Name = "russia"
Me.russia.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
Me.russia.Size = New System.Drawing.Size(66, 15)
Me.russia.TabIndex = 189
Me.russia.Text = "ロシア連邦"
'
'esasiacg
'
Me.esasiacg.BackColor = System.Drawing.Color.White
Me.esasiacg.Cursor = System.Windows.Forms.Cursors.Default
Me.esasiacg.Image = CType(resources.GetObject("esasiacg.Image"), System.Drawing.Image)
Me.esasiacg.Location = New System.Drawing.Point(238, 259)
Me.esasiacg.Name = "esasiacg"
Me.esasiacg.Size = New System.Drawing.Size(79, 80)
Me.esasiacg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
Me.esasiacg.TabIndex = 190
Me.esasiacg.TabStop = False
'
'wasiacg
'
Me.wasiacg.BackColor = System.Drawing.Color.White
Me.wasiacg.Cursor = System.Windows.Forms.Cursors.Default
Me.wasiacg.Image = CType(resources.GetObject("wasiacg.Image"), System.Drawing.Image)
Me.wasiacg.Location = New System.Drawing.Point(105, 223)
Me.wasiacg.Name = "wasiacg"
Me.wasiacg.Size = New System.Drawing.Size(99, 98)
Me.wasiacg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
Me.wasiacg.TabIndex = 191
Me.wasiacg.TabStop = False
'
'russiacg
'
Me.russiacg.BackColor = System.Drawing.Color.White
Me.russiacg.Cursor = System.Windows.Forms.Cursors.Default
Me.russiacg.Image = CType(resources.GetObject("russiacg.Image"), System.Drawing.Image)
Me.russiacg.Location = New System.Drawing.Point(107, 92)
Me.russiacg.Name = "russiacg"
Me.russiacg.Size = New System.Drawing.Size(334, 134)
Me.russiacg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
Me.russiacg.TabIndex = 192
Me.russiacg.TabStop = False
'
'Frmgeoworld
'
Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
Me.BackColor = System.Drawing.Color.White
Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
Me.ClientSize = New System.Drawing.Size(720, 564)
Me.Controls.Add(Me._kencg_4)
Me.Controls.Add(Me.wasia)
Me.Controls.Add(Me.wasiacg)
Me.Controls.Add(Me.russia)
Me.Controls.Add(Me.russiacg)
Me.Controls.Add(Me.esasia)
Me.Controls.Add(Me.esasiacg)
Me.Controls.Add(Me._kencg_3)
Me.Controls.Add(Me._kencg_2)
Me.Controls.Add(Me._kencg_5)
Me.Controls.Add(Me._kencg_1)
Me.Controls.Add(Me._kencg_6)
Me.Controls.Add(Me.Label1)
Me.Controls.Add(Me.ComboBox1)
Me.Controls.Add(Me.MainMenu1)
Me.Controls.Add(Me.keng6)
Me.Controls.Add(Me.keng5)
Me.Controls.Add(Me.keng1)
Me.Controls.Add(Me.keng2)
Me.Controls.Add(Me.keng4)
Me.Controls.Add(Me.keng3)
Me.Cursor = System.Windows.Forms.Cursors.Default
Me.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
Me.ForeColor = System.Drawing.Color.Black
Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
Me.KeyPreview = True
Me.Location = New System.Drawing.Point(132, 236)
Me.MaximizeBox = False
Me.Name = "Frmgeoworld"
Me.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
Me.Text = "My地図　世界"
Me.MainMenu1.ResumeLayout(False)
Me.MainMenu1.PerformLayout()
CType(Me._kencg_3, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me._kencg_6, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me._kencg_5, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me._kencg_4, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me._kencg_2, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me._kencg_1, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.kencg, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.kenna, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.keng3, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.keng4, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.keng6, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.keng5, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.keng2, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.keng1, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.esasiacg, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.wasiacg, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.russiacg, System.ComponentModel.ISupportInitialize).EndInit()
Me.ResumeLayout(False)
Me.PerformLayout()

End Sub
	Public WithEvents keng3 As System.Windows.Forms.PictureBox
	Public WithEvents keng4 As System.Windows.Forms.PictureBox
	Public WithEvents keng6 As System.Windows.Forms.PictureBox
	Public WithEvents keng5 As System.Windows.Forms.PictureBox
	Public WithEvents keng2 As System.Windows.Forms.PictureBox
	Public WithEvents keng1 As System.Windows.Forms.PictureBox
	Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents esasia As System.Windows.Forms.Label
	Friend WithEvents wasia As System.Windows.Forms.Label
	Friend WithEvents russia As System.Windows.Forms.Label
    Public WithEvents esasiacg As System.Windows.Forms.PictureBox
    Public WithEvents wasiacg As System.Windows.Forms.PictureBox
    Public WithEvents russiacg As System.Windows.Forms.PictureBox
#End Region
End Class
