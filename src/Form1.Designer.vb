<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.B_do = New System.Windows.Forms.Button()
        Me.B_re = New System.Windows.Forms.Button()
        Me.CB_Heon2 = New System.Windows.Forms.CheckBox()
        Me.CB_Heon1 = New System.Windows.Forms.CheckBox()
        Me.CB_Toon1 = New System.Windows.Forms.CheckBox()
        Me.CB_Toon2 = New System.Windows.Forms.CheckBox()
        Me.B_Start = New System.Windows.Forms.Button()
        Me.B_fa = New System.Windows.Forms.Button()
        Me.B_mi = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.B_si = New System.Windows.Forms.Button()
        Me.B_la = New System.Windows.Forms.Button()
        Me.B_so = New System.Windows.Forms.Button()
        Me.B_End = New System.Windows.Forms.Button()
        Me.TB_Kankaku = New System.Windows.Forms.TrackBar()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.L_Monme = New System.Windows.Forms.Label()
        Me.L_Seikai = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.L_Kjikan = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.CX_Zenmon = New System.Windows.Forms.ComboBox()
        Me.L_Kankaku = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CB_Otodake = New System.Windows.Forms.CheckBox()
        Me.L_KonoOto = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.P_Onpu = New System.Windows.Forms.PictureBox()
        Me.P_Hatena = New System.Windows.Forms.PictureBox()
        Me.P_Hojosen2 = New System.Windows.Forms.PictureBox()
        Me.P_Hojosen = New System.Windows.Forms.PictureBox()
        Me.P_Start = New System.Windows.Forms.PictureBox()
        Me.P_Zannen = New System.Windows.Forms.PictureBox()
        Me.P_Maru = New System.Windows.Forms.PictureBox()
        Me.P_Gosen = New System.Windows.Forms.PictureBox()
        Me.P_Ganba = New System.Windows.Forms.PictureBox()
        Me.P_Jikangire = New System.Windows.Forms.PictureBox()
        Me.P_Otsukare = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.TB_Kankaku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.P_Onpu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P_Hatena, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P_Hojosen2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P_Hojosen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P_Start, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P_Zannen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P_Maru, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P_Gosen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P_Ganba, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P_Jikangire, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P_Otsukare, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'B_do
        '
        Me.B_do.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.B_do.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_do.Location = New System.Drawing.Point(419, 230)
        Me.B_do.Name = "B_do"
        Me.B_do.Size = New System.Drawing.Size(55, 54)
        Me.B_do.TabIndex = 2
        Me.B_do.Text = "ド"
        Me.B_do.UseVisualStyleBackColor = False
        '
        'B_re
        '
        Me.B_re.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.B_re.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_re.Location = New System.Drawing.Point(471, 230)
        Me.B_re.Name = "B_re"
        Me.B_re.Size = New System.Drawing.Size(55, 54)
        Me.B_re.TabIndex = 3
        Me.B_re.Text = "レ"
        Me.B_re.UseVisualStyleBackColor = False
        '
        'CB_Heon2
        '
        Me.CB_Heon2.AutoSize = True
        Me.CB_Heon2.Enabled = False
        Me.CB_Heon2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CB_Heon2.Location = New System.Drawing.Point(15, 113)
        Me.CB_Heon2.Name = "CB_Heon2"
        Me.CB_Heon2.Size = New System.Drawing.Size(106, 20)
        Me.CB_Heon2.TabIndex = 5
        Me.CB_Heon2.Text = "へ音ひくい"
        Me.CB_Heon2.UseVisualStyleBackColor = True
        '
        'CB_Heon1
        '
        Me.CB_Heon1.AutoSize = True
        Me.CB_Heon1.Enabled = False
        Me.CB_Heon1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CB_Heon1.Location = New System.Drawing.Point(15, 84)
        Me.CB_Heon1.Name = "CB_Heon1"
        Me.CB_Heon1.Size = New System.Drawing.Size(106, 20)
        Me.CB_Heon1.TabIndex = 6
        Me.CB_Heon1.Text = "へ音たかい"
        Me.CB_Heon1.UseVisualStyleBackColor = True
        '
        'CB_Toon1
        '
        Me.CB_Toon1.AutoSize = True
        Me.CB_Toon1.Checked = True
        Me.CB_Toon1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB_Toon1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CB_Toon1.Location = New System.Drawing.Point(15, 55)
        Me.CB_Toon1.Name = "CB_Toon1"
        Me.CB_Toon1.Size = New System.Drawing.Size(106, 20)
        Me.CB_Toon1.TabIndex = 7
        Me.CB_Toon1.Text = "ト音ひくい"
        Me.CB_Toon1.UseVisualStyleBackColor = True
        '
        'CB_Toon2
        '
        Me.CB_Toon2.AutoSize = True
        Me.CB_Toon2.Enabled = False
        Me.CB_Toon2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CB_Toon2.Location = New System.Drawing.Point(15, 26)
        Me.CB_Toon2.Name = "CB_Toon2"
        Me.CB_Toon2.Size = New System.Drawing.Size(106, 20)
        Me.CB_Toon2.TabIndex = 8
        Me.CB_Toon2.Text = "ト音たかい"
        Me.CB_Toon2.UseVisualStyleBackColor = True
        '
        'B_Start
        '
        Me.B_Start.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_Start.Location = New System.Drawing.Point(655, 354)
        Me.B_Start.Name = "B_Start"
        Me.B_Start.Size = New System.Drawing.Size(134, 52)
        Me.B_Start.TabIndex = 9
        Me.B_Start.Text = "スタート"
        Me.B_Start.UseVisualStyleBackColor = True
        '
        'B_fa
        '
        Me.B_fa.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.B_fa.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_fa.Location = New System.Drawing.Point(576, 230)
        Me.B_fa.Name = "B_fa"
        Me.B_fa.Size = New System.Drawing.Size(55, 54)
        Me.B_fa.TabIndex = 12
        Me.B_fa.Text = "ファ"
        Me.B_fa.UseVisualStyleBackColor = False
        '
        'B_mi
        '
        Me.B_mi.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.B_mi.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_mi.Location = New System.Drawing.Point(524, 230)
        Me.B_mi.Name = "B_mi"
        Me.B_mi.Size = New System.Drawing.Size(55, 54)
        Me.B_mi.TabIndex = 11
        Me.B_mi.Text = "ミ"
        Me.B_mi.UseVisualStyleBackColor = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 2000
        '
        'B_si
        '
        Me.B_si.BackColor = System.Drawing.Color.Silver
        Me.B_si.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.B_si.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_si.ForeColor = System.Drawing.Color.Black
        Me.B_si.Location = New System.Drawing.Point(734, 230)
        Me.B_si.Name = "B_si"
        Me.B_si.Size = New System.Drawing.Size(55, 54)
        Me.B_si.TabIndex = 16
        Me.B_si.Text = "シ"
        Me.B_si.UseVisualStyleBackColor = False
        '
        'B_la
        '
        Me.B_la.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.B_la.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.B_la.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_la.ForeColor = System.Drawing.Color.Black
        Me.B_la.Location = New System.Drawing.Point(682, 230)
        Me.B_la.Name = "B_la"
        Me.B_la.Size = New System.Drawing.Size(55, 54)
        Me.B_la.TabIndex = 15
        Me.B_la.Text = "ラ"
        Me.B_la.UseVisualStyleBackColor = False
        '
        'B_so
        '
        Me.B_so.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.B_so.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_so.ForeColor = System.Drawing.Color.Black
        Me.B_so.Location = New System.Drawing.Point(629, 230)
        Me.B_so.Name = "B_so"
        Me.B_so.Size = New System.Drawing.Size(55, 54)
        Me.B_so.TabIndex = 14
        Me.B_so.Text = "ソ"
        Me.B_so.UseVisualStyleBackColor = False
        '
        'B_End
        '
        Me.B_End.Cursor = System.Windows.Forms.Cursors.Hand
        Me.B_End.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_End.Location = New System.Drawing.Point(655, 411)
        Me.B_End.Name = "B_End"
        Me.B_End.Size = New System.Drawing.Size(134, 51)
        Me.B_End.TabIndex = 23
        Me.B_End.Text = "ストップ"
        Me.B_End.UseVisualStyleBackColor = True
        '
        'TB_Kankaku
        '
        Me.TB_Kankaku.AutoSize = False
        Me.TB_Kankaku.BackColor = System.Drawing.SystemColors.Control
        Me.TB_Kankaku.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB_Kankaku.Location = New System.Drawing.Point(46, 36)
        Me.TB_Kankaku.Minimum = 1
        Me.TB_Kankaku.Name = "TB_Kankaku"
        Me.TB_Kankaku.Size = New System.Drawing.Size(136, 30)
        Me.TB_Kankaku.TabIndex = 24
        Me.TB_Kankaku.Value = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(7, 36)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(45, 15)
        Me.Label2.TabIndex = 26
        Me.Label2.Text = "はやい"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(180, 36)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(42, 15)
        Me.Label3.TabIndex = 27
        Me.Label3.Text = "おそい"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(586, 47)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(60, 21)
        Me.Label5.TabIndex = 29
        Me.Label5.Text = "もんめ"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(474, 47)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(64, 21)
        Me.Label6.TabIndex = 30
        Me.Label6.Text = "もん中"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(521, 98)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(126, 21)
        Me.Label8.TabIndex = 33
        Me.Label8.Text = "もん" & Global.Microsoft.VisualBasic.ChrW(12288) & "せいかい"
        '
        'L_Monme
        '
        Me.L_Monme.BackColor = System.Drawing.Color.White
        Me.L_Monme.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.L_Monme.Location = New System.Drawing.Point(540, 39)
        Me.L_Monme.Name = "L_Monme"
        Me.L_Monme.Size = New System.Drawing.Size(41, 29)
        Me.L_Monme.TabIndex = 34
        Me.L_Monme.Text = "0"
        Me.L_Monme.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_Seikai
        '
        Me.L_Seikai.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.L_Seikai.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.L_Seikai.Location = New System.Drawing.Point(467, 90)
        Me.L_Seikai.Name = "L_Seikai"
        Me.L_Seikai.Size = New System.Drawing.Size(54, 31)
        Me.L_Seikai.TabIndex = 35
        Me.L_Seikai.Text = "0"
        Me.L_Seikai.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label9.Location = New System.Drawing.Point(472, 4)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(78, 13)
        Me.Label9.TabIndex = 36
        Me.Label9.Text = "かかったじかん"
        Me.Label9.Visible = False
        '
        'L_Kjikan
        '
        Me.L_Kjikan.BackColor = System.Drawing.SystemColors.Control
        Me.L_Kjikan.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.L_Kjikan.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.L_Kjikan.Location = New System.Drawing.Point(556, 0)
        Me.L_Kjikan.Name = "L_Kjikan"
        Me.L_Kjikan.Size = New System.Drawing.Size(32, 21)
        Me.L_Kjikan.TabIndex = 37
        Me.L_Kjikan.Text = "0"
        Me.L_Kjikan.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.L_Kjikan.Visible = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label12.Location = New System.Drawing.Point(597, 4)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(34, 13)
        Me.Label12.TabIndex = 38
        Me.Label12.Text = "びょう"
        Me.Label12.Visible = False
        '
        'CX_Zenmon
        '
        Me.CX_Zenmon.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CX_Zenmon.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CX_Zenmon.FormattingEnabled = True
        Me.CX_Zenmon.Items.AddRange(New Object() {"5", "10", "20", "30", "50"})
        Me.CX_Zenmon.Location = New System.Drawing.Point(420, 40)
        Me.CX_Zenmon.Name = "CX_Zenmon"
        Me.CX_Zenmon.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CX_Zenmon.Size = New System.Drawing.Size(54, 29)
        Me.CX_Zenmon.TabIndex = 40
        Me.CX_Zenmon.Text = "10"
        '
        'L_Kankaku
        '
        Me.L_Kankaku.BackColor = System.Drawing.SystemColors.Control
        Me.L_Kankaku.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.L_Kankaku.Location = New System.Drawing.Point(93, 13)
        Me.L_Kankaku.Name = "L_Kankaku"
        Me.L_Kankaku.Size = New System.Drawing.Size(33, 21)
        Me.L_Kankaku.TabIndex = 41
        Me.L_Kankaku.Text = "3"
        Me.L_Kankaku.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(129, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 16)
        Me.Label4.TabIndex = 42
        Me.Label4.Text = "びょう"
        '
        'CB_Otodake
        '
        Me.CB_Otodake.AutoSize = True
        Me.CB_Otodake.Font = New System.Drawing.Font("ＭＳ 明朝", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CB_Otodake.Location = New System.Drawing.Point(671, 300)
        Me.CB_Otodake.Name = "CB_Otodake"
        Me.CB_Otodake.Size = New System.Drawing.Size(101, 28)
        Me.CB_Otodake.TabIndex = 43
        Me.CB_Otodake.Text = "音だけ"
        Me.CB_Otodake.UseVisualStyleBackColor = True
        '
        'L_KonoOto
        '
        Me.L_KonoOto.AutoSize = True
        Me.L_KonoOto.BackColor = System.Drawing.SystemColors.Window
        Me.L_KonoOto.Font = New System.Drawing.Font("MS UI Gothic", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.L_KonoOto.Location = New System.Drawing.Point(307, 221)
        Me.L_KonoOto.Name = "L_KonoOto"
        Me.L_KonoOto.Size = New System.Drawing.Size(90, 17)
        Me.L_KonoOto.TabIndex = 45
        Me.L_KonoOto.Text = "この音でした"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CB_Heon2)
        Me.GroupBox1.Controls.Add(Me.CB_Heon1)
        Me.GroupBox1.Controls.Add(Me.CB_Toon1)
        Me.GroupBox1.Controls.Add(Me.CB_Toon2)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(665, 18)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(128, 144)
        Me.GroupBox1.TabIndex = 46
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "もんだいのはんい"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TB_Kankaku)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.L_Kankaku)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(419, 152)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(226, 72)
        Me.GroupBox2.TabIndex = 47
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "もんだいのかんかく"
        '
        'P_Onpu
        '
        Me.P_Onpu.BackColor = System.Drawing.Color.Transparent
        Me.P_Onpu.Image = My.Resources.Resources.onpu
        Me.P_Onpu.Location = New System.Drawing.Point(230, 414)
        Me.P_Onpu.Name = "P_Onpu"
        Me.P_Onpu.Size = New System.Drawing.Size(30, 25)
        Me.P_Onpu.TabIndex = 1
        Me.P_Onpu.TabStop = False
        '
        'P_Hatena
        '
        Me.P_Hatena.Image = My.Resources.Resources.hatena
        Me.P_Hatena.Location = New System.Drawing.Point(201, 176)
        Me.P_Hatena.Name = "P_Hatena"
        Me.P_Hatena.Size = New System.Drawing.Size(101, 97)
        Me.P_Hatena.TabIndex = 44
        Me.P_Hatena.TabStop = False
        '
        'P_Hojosen2
        '
        Me.P_Hojosen2.Image = My.Resources.Resources.hojosen1
        Me.P_Hojosen2.Location = New System.Drawing.Point(214, 396)
        Me.P_Hojosen2.Name = "P_Hojosen2"
        Me.P_Hojosen2.Size = New System.Drawing.Size(60, 2)
        Me.P_Hojosen2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.P_Hojosen2.TabIndex = 22
        Me.P_Hojosen2.TabStop = False
        '
        'P_Hojosen
        '
        Me.P_Hojosen.Image = My.Resources.Resources.hojosen1
        Me.P_Hojosen.Location = New System.Drawing.Point(214, 425)
        Me.P_Hojosen.Name = "P_Hojosen"
        Me.P_Hojosen.Size = New System.Drawing.Size(60, 2)
        Me.P_Hojosen.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.P_Hojosen.TabIndex = 21
        Me.P_Hojosen.TabStop = False
        '
        'P_Start
        '
        Me.P_Start.Image = My.Resources.Resources.startshiyou
        Me.P_Start.Location = New System.Drawing.Point(419, 300)
        Me.P_Start.Name = "P_Start"
        Me.P_Start.Size = New System.Drawing.Size(200, 162)
        Me.P_Start.TabIndex = 4
        Me.P_Start.TabStop = False
        '
        'P_Zannen
        '
        Me.P_Zannen.Image = My.Resources.Resources.machigai
        Me.P_Zannen.Location = New System.Drawing.Point(419, 300)
        Me.P_Zannen.Name = "P_Zannen"
        Me.P_Zannen.Size = New System.Drawing.Size(200, 162)
        Me.P_Zannen.TabIndex = 19
        Me.P_Zannen.TabStop = False
        '
        'P_Maru
        '
        Me.P_Maru.Image = My.Resources.Resources.seikai
        Me.P_Maru.Location = New System.Drawing.Point(419, 300)
        Me.P_Maru.Name = "P_Maru"
        Me.P_Maru.Size = New System.Drawing.Size(200, 162)
        Me.P_Maru.TabIndex = 18
        Me.P_Maru.TabStop = False
        '
        'P_Gosen
        '
        Me.P_Gosen.BackColor = System.Drawing.Color.Transparent
        Me.P_Gosen.Image = My.Resources.Resources.gosen
        Me.P_Gosen.Location = New System.Drawing.Point(0, 0)
        Me.P_Gosen.Name = "P_Gosen"
        Me.P_Gosen.Size = New System.Drawing.Size(402, 462)
        Me.P_Gosen.TabIndex = 0
        Me.P_Gosen.TabStop = False
        '
        'P_Ganba
        '
        Me.P_Ganba.Image = My.Resources.Resources.title
        Me.P_Ganba.Location = New System.Drawing.Point(419, 300)
        Me.P_Ganba.Name = "P_Ganba"
        Me.P_Ganba.Size = New System.Drawing.Size(200, 162)
        Me.P_Ganba.TabIndex = 20
        Me.P_Ganba.TabStop = False
        '
        'P_Jikangire
        '
        Me.P_Jikangire.ErrorImage = My.Resources.Resources.jikangire
        Me.P_Jikangire.Image = My.Resources.Resources.jikangire
        Me.P_Jikangire.InitialImage = My.Resources.Resources.jikangire
        Me.P_Jikangire.Location = New System.Drawing.Point(419, 300)
        Me.P_Jikangire.Name = "P_Jikangire"
        Me.P_Jikangire.Size = New System.Drawing.Size(200, 162)
        Me.P_Jikangire.TabIndex = 48
        Me.P_Jikangire.TabStop = False
        '
        'P_Otsukare
        '
        Me.P_Otsukare.Image = My.Resources.Resources.otsukaresama
        Me.P_Otsukare.Location = New System.Drawing.Point(419, 300)
        Me.P_Otsukare.Name = "P_Otsukare"
        Me.P_Otsukare.Size = New System.Drawing.Size(200, 162)
        Me.P_Otsukare.TabIndex = 49
        Me.P_Otsukare.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(658, 165)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(131, 12)
        Me.Label1.TabIndex = 50
        Me.Label1.Text = "フリー版は「ト音ひくい」のみ"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(805, 477)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.P_Otsukare)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.P_Onpu)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.L_KonoOto)
        Me.Controls.Add(Me.P_Hatena)
        Me.Controls.Add(Me.CB_Otodake)
        Me.Controls.Add(Me.CX_Zenmon)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.L_Kjikan)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.L_Seikai)
        Me.Controls.Add(Me.L_Monme)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.B_End)
        Me.Controls.Add(Me.P_Hojosen2)
        Me.Controls.Add(Me.P_Hojosen)
        Me.Controls.Add(Me.P_Start)
        Me.Controls.Add(Me.P_Zannen)
        Me.Controls.Add(Me.P_Maru)
        Me.Controls.Add(Me.B_si)
        Me.Controls.Add(Me.B_la)
        Me.Controls.Add(Me.B_so)
        Me.Controls.Add(Me.B_fa)
        Me.Controls.Add(Me.B_mi)
        Me.Controls.Add(Me.B_Start)
        Me.Controls.Add(Me.B_re)
        Me.Controls.Add(Me.B_do)
        Me.Controls.Add(Me.P_Gosen)
        Me.Controls.Add(Me.P_Ganba)
        Me.Controls.Add(Me.P_Jikangire)
        Me.Name = "Form1"
        Me.Text = "フリー版" & Global.Microsoft.VisualBasic.ChrW(12288) & "おとめちゃん"
        CType(Me.TB_Kankaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.P_Onpu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P_Hatena, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P_Hojosen2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P_Hojosen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P_Start, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P_Zannen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P_Maru, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P_Gosen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P_Ganba, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P_Jikangire, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P_Otsukare, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents P_Gosen As PictureBox
    Friend WithEvents P_Onpu As PictureBox
    Friend WithEvents B_do As Button
    Friend WithEvents B_re As Button
    Friend WithEvents P_Start As PictureBox
    Friend WithEvents CB_Heon2 As CheckBox
    Friend WithEvents CB_Heon1 As CheckBox
    Friend WithEvents CB_Toon1 As CheckBox
    Friend WithEvents CB_Toon2 As CheckBox
    Friend WithEvents B_Start As Button
    Friend WithEvents B_fa As Button
    Friend WithEvents B_mi As Button
    Friend WithEvents Timer1 As Timer
    Friend WithEvents B_si As Button
    Friend WithEvents B_la As Button
    Friend WithEvents B_so As Button
    Friend WithEvents P_Maru As PictureBox
    Friend WithEvents P_Zannen As PictureBox
    Friend WithEvents P_Ganba As PictureBox
    Friend WithEvents P_Hojosen As PictureBox
    Friend WithEvents P_Hojosen2 As PictureBox
    Friend WithEvents B_End As Button
    Friend WithEvents TB_Kankaku As TrackBar
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents L_Monme As Label
    Friend WithEvents L_Seikai As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents L_Kjikan As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents CX_Zenmon As ComboBox
    Friend WithEvents L_Kankaku As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents CB_Otodake As CheckBox
    Friend WithEvents P_Hatena As PictureBox
    Friend WithEvents L_KonoOto As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents P_Jikangire As PictureBox
    Friend WithEvents P_Otsukare As PictureBox
    Friend WithEvents Label1 As Label
End Class
