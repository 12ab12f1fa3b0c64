Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    'メモ：以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使用しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.lstResult = New System.Windows.Forms.ListBox
        Me.AxTaskCal1 = New AxTaskCalCC.AxTaskCal
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.Tab01 = New System.Windows.Forms.TabPage
        Me.Label13 = New System.Windows.Forms.Label
        Me.Button11 = New System.Windows.Forms.Button
        Me.Label12 = New System.Windows.Forms.Label
        Me.Button10 = New System.Windows.Forms.Button
        Me.Label11 = New System.Windows.Forms.Label
        Me.Button9 = New System.Windows.Forms.Button
        Me.Label10 = New System.Windows.Forms.Label
        Me.Button8 = New System.Windows.Forms.Button
        Me.Label9 = New System.Windows.Forms.Label
        Me.Button7 = New System.Windows.Forms.Button
        Me.Label8 = New System.Windows.Forms.Label
        Me.Button6 = New System.Windows.Forms.Button
        Me.Label7 = New System.Windows.Forms.Label
        Me.Button5 = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.Button4 = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.Button3 = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Tab02 = New System.Windows.Forms.TabPage
        Me.Label24 = New System.Windows.Forms.Label
        Me.Button21 = New System.Windows.Forms.Button
        Me.Label23 = New System.Windows.Forms.Label
        Me.Button20 = New System.Windows.Forms.Button
        Me.Label22 = New System.Windows.Forms.Label
        Me.Button19 = New System.Windows.Forms.Button
        Me.Label21 = New System.Windows.Forms.Label
        Me.Button18 = New System.Windows.Forms.Button
        Me.Label20 = New System.Windows.Forms.Label
        Me.Button17 = New System.Windows.Forms.Button
        Me.Label19 = New System.Windows.Forms.Label
        Me.Button16 = New System.Windows.Forms.Button
        Me.Label18 = New System.Windows.Forms.Label
        Me.Button15 = New System.Windows.Forms.Button
        Me.Label17 = New System.Windows.Forms.Label
        Me.Button14 = New System.Windows.Forms.Button
        Me.Label16 = New System.Windows.Forms.Label
        Me.Button13 = New System.Windows.Forms.Button
        Me.Label15 = New System.Windows.Forms.Label
        Me.Button12 = New System.Windows.Forms.Button
        Me.Label14 = New System.Windows.Forms.Label
        Me.Tab03 = New System.Windows.Forms.TabPage
        Me.Label32 = New System.Windows.Forms.Label
        Me.Button27 = New System.Windows.Forms.Button
        Me.Label31 = New System.Windows.Forms.Label
        Me.Button26 = New System.Windows.Forms.Button
        Me.Label30 = New System.Windows.Forms.Label
        Me.Button25 = New System.Windows.Forms.Button
        Me.Label29 = New System.Windows.Forms.Label
        Me.Button24 = New System.Windows.Forms.Button
        Me.Label28 = New System.Windows.Forms.Label
        Me.Button23 = New System.Windows.Forms.Button
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Button22 = New System.Windows.Forms.Button
        Me.Tab04 = New System.Windows.Forms.TabPage
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Button32 = New System.Windows.Forms.Button
        Me.Label36 = New System.Windows.Forms.Label
        Me.Button31 = New System.Windows.Forms.Button
        Me.Label35 = New System.Windows.Forms.Label
        Me.Button30 = New System.Windows.Forms.Button
        Me.Label34 = New System.Windows.Forms.Label
        Me.Button29 = New System.Windows.Forms.Button
        Me.Label33 = New System.Windows.Forms.Label
        Me.Button28 = New System.Windows.Forms.Button
        Me.Tab05 = New System.Windows.Forms.TabPage
        Me.Label44 = New System.Windows.Forms.Label
        Me.Button38 = New System.Windows.Forms.Button
        Me.Label43 = New System.Windows.Forms.Label
        Me.Button37 = New System.Windows.Forms.Button
        Me.Label42 = New System.Windows.Forms.Label
        Me.Button36 = New System.Windows.Forms.Button
        Me.Label41 = New System.Windows.Forms.Label
        Me.Button35 = New System.Windows.Forms.Button
        Me.Label40 = New System.Windows.Forms.Label
        Me.Button34 = New System.Windows.Forms.Button
        Me.Label39 = New System.Windows.Forms.Label
        Me.Button33 = New System.Windows.Forms.Button
        Me.Label38 = New System.Windows.Forms.Label
        Me.Tab06 = New System.Windows.Forms.TabPage
        Me.Label55 = New System.Windows.Forms.Label
        Me.Button47 = New System.Windows.Forms.Button
        Me.Label54 = New System.Windows.Forms.Label
        Me.Button46 = New System.Windows.Forms.Button
        Me.Label53 = New System.Windows.Forms.Label
        Me.Button45 = New System.Windows.Forms.Button
        Me.Label52 = New System.Windows.Forms.Label
        Me.Button44 = New System.Windows.Forms.Button
        Me.Label51 = New System.Windows.Forms.Label
        Me.Button43 = New System.Windows.Forms.Button
        Me.Label50 = New System.Windows.Forms.Label
        Me.Button42 = New System.Windows.Forms.Button
        Me.Label49 = New System.Windows.Forms.Label
        Me.Button41 = New System.Windows.Forms.Button
        Me.Label48 = New System.Windows.Forms.Label
        Me.Button40 = New System.Windows.Forms.Button
        Me.Label46 = New System.Windows.Forms.Label
        Me.Button39 = New System.Windows.Forms.Button
        Me.Label45 = New System.Windows.Forms.Label
        Me.Tab07 = New System.Windows.Forms.TabPage
        Me.Label60 = New System.Windows.Forms.Label
        Me.Button51 = New System.Windows.Forms.Button
        Me.Label59 = New System.Windows.Forms.Label
        Me.Button50 = New System.Windows.Forms.Button
        Me.Label58 = New System.Windows.Forms.Label
        Me.Button49 = New System.Windows.Forms.Button
        Me.Label57 = New System.Windows.Forms.Label
        Me.Button48 = New System.Windows.Forms.Button
        Me.Label56 = New System.Windows.Forms.Label
        Me.Tab08 = New System.Windows.Forms.TabPage
        Me.Label79 = New System.Windows.Forms.Label
        Me.Button60 = New System.Windows.Forms.Button
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.txtInitMonth = New System.Windows.Forms.TextBox
        Me.txtInitYear = New System.Windows.Forms.TextBox
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.txtToMonth = New System.Windows.Forms.TextBox
        Me.txtToYear = New System.Windows.Forms.TextBox
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.txtFromMonth = New System.Windows.Forms.TextBox
        Me.txtFromYear = New System.Windows.Forms.TextBox
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.Button59 = New System.Windows.Forms.Button
        Me.Label68 = New System.Windows.Forms.Label
        Me.Button58 = New System.Windows.Forms.Button
        Me.Label67 = New System.Windows.Forms.Label
        Me.Button57 = New System.Windows.Forms.Button
        Me.Label66 = New System.Windows.Forms.Label
        Me.Button56 = New System.Windows.Forms.Button
        Me.Label65 = New System.Windows.Forms.Label
        Me.Button55 = New System.Windows.Forms.Button
        Me.Label64 = New System.Windows.Forms.Label
        Me.Button54 = New System.Windows.Forms.Button
        Me.Label63 = New System.Windows.Forms.Label
        Me.Button53 = New System.Windows.Forms.Button
        Me.Label62 = New System.Windows.Forms.Label
        Me.Button52 = New System.Windows.Forms.Button
        Me.Label61 = New System.Windows.Forms.Label
        Me.Tab09 = New System.Windows.Forms.TabPage
        Me.txtHV = New System.Windows.Forms.TextBox
        Me.Label92 = New System.Windows.Forms.Label
        Me.txtOverWrite = New System.Windows.Forms.TextBox
        Me.Label91 = New System.Windows.Forms.Label
        Me.txtFilePath = New System.Windows.Forms.TextBox
        Me.Label90 = New System.Windows.Forms.Label
        Me.txtEndDate = New System.Windows.Forms.TextBox
        Me.Label89 = New System.Windows.Forms.Label
        Me.txtStartDate = New System.Windows.Forms.TextBox
        Me.Label88 = New System.Windows.Forms.Label
        Me.Label87 = New System.Windows.Forms.Label
        Me.Button65 = New System.Windows.Forms.Button
        Me.Label86 = New System.Windows.Forms.Label
        Me.Button64 = New System.Windows.Forms.Button
        Me.txtTag = New System.Windows.Forms.TextBox
        Me.Label85 = New System.Windows.Forms.Label
        Me.txtDate = New System.Windows.Forms.TextBox
        Me.Label84 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.Button63 = New System.Windows.Forms.Button
        Me.Label82 = New System.Windows.Forms.Label
        Me.Button62 = New System.Windows.Forms.Button
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.Button61 = New System.Windows.Forms.Button
        Me.Tab10 = New System.Windows.Forms.TabPage
        Me.lstEvent = New System.Windows.Forms.ListBox
        Me.Tab11 = New System.Windows.Forms.TabPage
        Me.Label108 = New System.Windows.Forms.Label
        Me.Label107 = New System.Windows.Forms.Label
        Me.Label106 = New System.Windows.Forms.Label
        Me.Label105 = New System.Windows.Forms.Label
        Me.txtWeek = New System.Windows.Forms.TextBox
        Me.txtNumber = New System.Windows.Forms.TextBox
        Me.txtMonth = New System.Windows.Forms.TextBox
        Me.txtYear = New System.Windows.Forms.TextBox
        Me.Label104 = New System.Windows.Forms.Label
        Me.Label103 = New System.Windows.Forms.Label
        Me.Label102 = New System.Windows.Forms.Label
        Me.Button75 = New System.Windows.Forms.Button
        Me.Button74 = New System.Windows.Forms.Button
        Me.Button73 = New System.Windows.Forms.Button
        Me.Label101 = New System.Windows.Forms.Label
        Me.Label100 = New System.Windows.Forms.Label
        Me.Button72 = New System.Windows.Forms.Button
        Me.Label99 = New System.Windows.Forms.Label
        Me.Label98 = New System.Windows.Forms.Label
        Me.Label97 = New System.Windows.Forms.Label
        Me.Label96 = New System.Windows.Forms.Label
        Me.Button71 = New System.Windows.Forms.Button
        Me.Button70 = New System.Windows.Forms.Button
        Me.Button69 = New System.Windows.Forms.Button
        Me.Label95 = New System.Windows.Forms.Label
        Me.Label94 = New System.Windows.Forms.Label
        Me.Label93 = New System.Windows.Forms.Label
        Me.Button68 = New System.Windows.Forms.Button
        Me.Button67 = New System.Windows.Forms.Button
        Me.Button66 = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        CType(Me.AxTaskCal1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.Tab01.SuspendLayout()
        Me.Tab02.SuspendLayout()
        Me.Tab03.SuspendLayout()
        Me.Tab04.SuspendLayout()
        Me.Tab05.SuspendLayout()
        Me.Tab06.SuspendLayout()
        Me.Tab07.SuspendLayout()
        Me.Tab08.SuspendLayout()
        Me.Tab09.SuspendLayout()
        Me.Tab10.SuspendLayout()
        Me.Tab11.SuspendLayout()
        Me.SuspendLayout()
        '
        'lstResult
        '
        Me.lstResult.ItemHeight = 12
        Me.lstResult.Location = New System.Drawing.Point(280, 32)
        Me.lstResult.Name = "lstResult"
        Me.lstResult.Size = New System.Drawing.Size(520, 136)
        Me.lstResult.TabIndex = 1
        '
        'AxTaskCal1
        '
        Me.AxTaskCal1.Enabled = True
        Me.AxTaskCal1.Location = New System.Drawing.Point(16, 0)
        Me.AxTaskCal1.Name = "AxTaskCal1"
        Me.AxTaskCal1.OcxState = CType(resources.GetObject("AxTaskCal1.OcxState"), AxTaskCalCC.AxTaskCal.State)
        Me.AxTaskCal1.Size = New System.Drawing.Size(256, 168)
        Me.AxTaskCal1.TabIndex = 3
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.Tab01)
        Me.TabControl1.Controls.Add(Me.Tab02)
        Me.TabControl1.Controls.Add(Me.Tab03)
        Me.TabControl1.Controls.Add(Me.Tab04)
        Me.TabControl1.Controls.Add(Me.Tab05)
        Me.TabControl1.Controls.Add(Me.Tab06)
        Me.TabControl1.Controls.Add(Me.Tab07)
        Me.TabControl1.Controls.Add(Me.Tab08)
        Me.TabControl1.Controls.Add(Me.Tab09)
        Me.TabControl1.Controls.Add(Me.Tab10)
        Me.TabControl1.Controls.Add(Me.Tab11)
        Me.TabControl1.Location = New System.Drawing.Point(8, 184)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(792, 416)
        Me.TabControl1.TabIndex = 4
        '
        'Tab01
        '
        Me.Tab01.Controls.Add(Me.Label13)
        Me.Tab01.Controls.Add(Me.Button11)
        Me.Tab01.Controls.Add(Me.Label12)
        Me.Tab01.Controls.Add(Me.Button10)
        Me.Tab01.Controls.Add(Me.Label11)
        Me.Tab01.Controls.Add(Me.Button9)
        Me.Tab01.Controls.Add(Me.Label10)
        Me.Tab01.Controls.Add(Me.Button8)
        Me.Tab01.Controls.Add(Me.Label9)
        Me.Tab01.Controls.Add(Me.Button7)
        Me.Tab01.Controls.Add(Me.Label8)
        Me.Tab01.Controls.Add(Me.Button6)
        Me.Tab01.Controls.Add(Me.Label7)
        Me.Tab01.Controls.Add(Me.Button5)
        Me.Tab01.Controls.Add(Me.Label6)
        Me.Tab01.Controls.Add(Me.Button4)
        Me.Tab01.Controls.Add(Me.Label5)
        Me.Tab01.Controls.Add(Me.Button3)
        Me.Tab01.Controls.Add(Me.Label4)
        Me.Tab01.Controls.Add(Me.Button2)
        Me.Tab01.Controls.Add(Me.Label2)
        Me.Tab01.Controls.Add(Me.Label1)
        Me.Tab01.Controls.Add(Me.Button1)
        Me.Tab01.Location = New System.Drawing.Point(4, 21)
        Me.Tab01.Name = "Tab01"
        Me.Tab01.Size = New System.Drawing.Size(784, 391)
        Me.Tab01.TabIndex = 0
        Me.Tab01.Text = "全般ﾌﾟﾛﾊﾟﾃｨ"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(120, 360)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(624, 24)
        Me.Label13.TabIndex = 22
        Me.Label13.Text = "日付Tag値の表示／非表示を設定します。( 1 - 表示する , 0 - 表示しない )　表示する場合は表示する文字数を" & _
            "指定することが出来ます。"
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(8, 360)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(104, 24)
        Me.Button11.TabIndex = 21
        Me.Button11.Text = "DispTag"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(120, 336)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(632, 16)
        Me.Label12.TabIndex = 20
        Me.Label12.Text = "ﾏｳｽを近づけた日付に関するTag値の表示／非表示を設定します。( 1 - 表示する , 0 - 表示しない )　"
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(8, 328)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(104, 24)
        Me.Button10.TabIndex = 19
        Me.Button10.Text = "TipTag"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(120, 304)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(624, 16)
        Me.Label11.TabIndex = 18
        Me.Label11.Text = "ﾏｳｽを近づけた日付に関する六曜の表示／非表示を設定します。( 1 - 表示する , 0 - 表示しな" & _
            "い )　"
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(8, 296)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(104, 24)
        Me.Button9.TabIndex = 17
        Me.Button9.Text = "TipRokuyou"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(120, 272)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(616, 16)
        Me.Label10.TabIndex = 16
        Me.Label10.Text = "ﾏｳｽを近づけた日付に関するﾕｰｻﾞｰ日付名称の表示／非表示を設定します。( 1 - 表示する , 0 - 表示し" & _
            "ない )"
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(8, 264)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(104, 24)
        Me.Button8.TabIndex = 15
        Me.Button8.Text = "TipUserDate"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(120, 240)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(624, 16)
        Me.Label9.TabIndex = 14
        Me.Label9.Text = "ﾏｳｽを近づけた日付に関する祝祭日名称の表示／非表示を設定します。( 1 - 表示する , 0 - 表示し" & _
            "ない )　"
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(8, 232)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(104, 24)
        Me.Button7.TabIndex = 13
        Me.Button7.Text = "TipHolyDay"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(120, 200)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(632, 24)
        Me.Label8.TabIndex = 12
        Me.Label8.Text = "日付選択時の複数選択／単一選択ﾓｰﾄﾞの設定をします。( 1 - 複数 , 0 - 単一 )　" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "現在選択されている日付は全てｸﾘｱされます。"
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(8, 200)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(104, 24)
        Me.Button6.TabIndex = 11
        Me.Button6.Text = "MultiSel"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(120, 176)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(632, 24)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "年月の移動ﾎﾞﾀﾝの表示／非表示を設定します。( 1 - 表示する , 0 - 表示しない ) "
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(8, 168)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(104, 24)
        Me.Button5.TabIndex = 9
        Me.Button5.Text = "UseMoveCmd"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(120, 144)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(632, 16)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "曜日見出しの日本語／英語表示を設定します。( 0 - 日・月 , 1 - Sun・Mon )　"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(8, 136)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(104, 24)
        Me.Button4.TabIndex = 7
        Me.Button4.Text = "Youbi"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(120, 112)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(640, 16)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "年月ｺﾝﾎﾞﾎﾞｯｸｽの西暦／和暦表示を設定します。( 0 - 西暦 , 1 - 和暦 )　"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(8, 104)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(104, 24)
        Me.Button3.TabIndex = 5
        Me.Button3.Text = "Reki"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(120, 80)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(640, 16)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "ｺﾝﾄﾛｰﾙの描画スタイルを設定します。( 0 - ﾌﾗｯﾄ , 1 - 3D )　"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(8, 72)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(104, 24)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "Appearance"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(120, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(640, 16)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "ｺﾝﾄﾛｰﾙの境界線のｽﾀｲﾙを設定します。( 1 - 実線 , 0 - なし ) "
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(760, 24)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "全般ﾌﾟﾛﾊﾟﾃｨはﾃﾞｻﾞｲﾝﾓｰﾄﾞでのTaskCalﾌﾟﾛﾊﾟﾃｨﾍﾟｰｼﾞ『全般』ﾀﾌﾞにあるﾌﾟﾛﾊﾟﾃｨです。以下の『全般』ﾌﾟﾛﾊﾟﾃｨ以外を実" & _
            "行時に指定するとｴﾗｰになります。"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(8, 40)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(104, 24)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "BorderStyle"
        '
        'Tab02
        '
        Me.Tab02.Controls.Add(Me.Label24)
        Me.Tab02.Controls.Add(Me.Button21)
        Me.Tab02.Controls.Add(Me.Label23)
        Me.Tab02.Controls.Add(Me.Button20)
        Me.Tab02.Controls.Add(Me.Label22)
        Me.Tab02.Controls.Add(Me.Button19)
        Me.Tab02.Controls.Add(Me.Label21)
        Me.Tab02.Controls.Add(Me.Button18)
        Me.Tab02.Controls.Add(Me.Label20)
        Me.Tab02.Controls.Add(Me.Button17)
        Me.Tab02.Controls.Add(Me.Label19)
        Me.Tab02.Controls.Add(Me.Button16)
        Me.Tab02.Controls.Add(Me.Label18)
        Me.Tab02.Controls.Add(Me.Button15)
        Me.Tab02.Controls.Add(Me.Label17)
        Me.Tab02.Controls.Add(Me.Button14)
        Me.Tab02.Controls.Add(Me.Label16)
        Me.Tab02.Controls.Add(Me.Button13)
        Me.Tab02.Controls.Add(Me.Label15)
        Me.Tab02.Controls.Add(Me.Button12)
        Me.Tab02.Controls.Add(Me.Label14)
        Me.Tab02.Location = New System.Drawing.Point(4, 21)
        Me.Tab02.Name = "Tab02"
        Me.Tab02.Size = New System.Drawing.Size(784, 391)
        Me.Tab02.TabIndex = 1
        Me.Tab02.Text = "色・ﾌｫﾝﾄ  ﾌﾟﾛﾊﾟﾃｨ"
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(336, 352)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(416, 16)
        Me.Label24.TabIndex = 20
        Me.Label24.Text = "日付、曜日文字のﾌｫﾝﾄ、ｻｲｽﾞ、太字、斜体の指定です。"
        '
        'Button21
        '
        Me.Button21.Location = New System.Drawing.Point(8, 344)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(320, 24)
        Me.Button21.TabIndex = 19
        Me.Button21.Text = "CalFont , CalFontSize , CalFontBold , CalFontItalic"
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(136, 320)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(632, 16)
        Me.Label23.TabIndex = 18
        Me.Label23.Text = "曜日見出しの背景色です。"
        '
        'Button20
        '
        Me.Button20.Location = New System.Drawing.Point(8, 312)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(120, 24)
        Me.Button20.TabIndex = 17
        Me.Button20.Text = "BColorYoubi"
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(136, 288)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(632, 16)
        Me.Label22.TabIndex = 16
        Me.Label22.Text = """AddDisableDate""ﾒｿｯﾄﾞで使用不可（選択不可状態）になった日付ｾﾙの文" & _
            "字色です。"
        '
        'Button19
        '
        Me.Button19.Location = New System.Drawing.Point(8, 280)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(120, 24)
        Me.Button19.TabIndex = 15
        Me.Button19.Text = "FColorDisableDate"
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(136, 256)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(640, 16)
        Me.Label21.TabIndex = 14
        Me.Label21.Text = "日付ｾﾙの背景色です。"
        '
        'Button18
        '
        Me.Button18.Location = New System.Drawing.Point(8, 248)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(120, 24)
        Me.Button18.TabIndex = 13
        Me.Button18.Text = "BColorCell"
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(136, 224)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(640, 16)
        Me.Label20.TabIndex = 12
        Me.Label20.Text = "日曜日の曜日、日付文字と、祝祭日の日付文字の色です。"
        '
        'Button17
        '
        Me.Button17.Location = New System.Drawing.Point(8, 216)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(120, 24)
        Me.Button17.TabIndex = 11
        Me.Button17.Text = "FColorSunday"
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(136, 192)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(624, 16)
        Me.Label19.TabIndex = 10
        Me.Label19.Text = "土曜日の曜日、日付文字の色です。"
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(8, 184)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(120, 24)
        Me.Button16.TabIndex = 9
        Me.Button16.Text = "FColorSaturday"
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(136, 160)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(632, 16)
        Me.Label18.TabIndex = 8
        Me.Label18.Text = "ﾏｳｽｸﾘｯｸや""AddOnDate""ﾒｿｯﾄﾞで選択(On)状態にある日付ｾﾙの背景色です。"
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(8, 152)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(120, 24)
        Me.Button15.TabIndex = 7
        Me.Button15.Text = "BColorOnDate"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(136, 128)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(640, 16)
        Me.Label17.TabIndex = 6
        Me.Label17.Text = "ﾃﾞｻﾞｲﾝﾓｰﾄﾞのﾌﾟﾛﾊﾟﾃｨﾍﾟｰｼﾞ『ﾕｰｻﾞｰ日付』ﾀﾌﾞ、又は日付定義ﾌｧｲﾙで指定されたﾕｰｻﾞｰ日" & _
            "付の文字色です。"
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(8, 120)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(120, 24)
        Me.Button14.TabIndex = 5
        Me.Button14.Text = "FColorUserDate"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(136, 96)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(632, 16)
        Me.Label16.TabIndex = 4
        Me.Label16.Text = "TaskCalｺﾝﾄﾛｰﾙの境界線内の背景色です。"
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(8, 88)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(120, 24)
        Me.Button13.TabIndex = 3
        Me.Button13.Text = "BColorControl"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(136, 64)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(632, 16)
        Me.Label15.TabIndex = 2
        Me.Label15.Text = "土日、祝祭日以外の曜日、日付文字の色です。"
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(8, 56)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(120, 24)
        Me.Button12.TabIndex = 1
        Me.Button12.Text = "FColorWeekDay"
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.White
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Location = New System.Drawing.Point(16, 16)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(744, 32)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "色・ﾌｫﾝﾄﾌﾟﾛﾊﾟﾃｨはﾃﾞｻﾞｲﾝﾓｰﾄﾞでのTaskCalﾌﾟﾛﾊﾟﾃｨﾍﾟｰｼﾞ『色』『ﾌｫﾝﾄ』ﾀﾌﾞにあるﾌﾟ" & _
            "ﾛﾊﾟﾃｨです。色ﾌﾟﾛﾊﾟﾃｨは長整数型 (Long) で、VisualBasic等で使用されている各種のｶﾗｰﾌﾟﾛﾊﾟﾃｨと同一です。"
        '
        'Tab03
        '
        Me.Tab03.Controls.Add(Me.Label32)
        Me.Tab03.Controls.Add(Me.Button27)
        Me.Tab03.Controls.Add(Me.Label31)
        Me.Tab03.Controls.Add(Me.Button26)
        Me.Tab03.Controls.Add(Me.Label30)
        Me.Tab03.Controls.Add(Me.Button25)
        Me.Tab03.Controls.Add(Me.Label29)
        Me.Tab03.Controls.Add(Me.Button24)
        Me.Tab03.Controls.Add(Me.Label28)
        Me.Tab03.Controls.Add(Me.Button23)
        Me.Tab03.Controls.Add(Me.Label27)
        Me.Tab03.Controls.Add(Me.Label26)
        Me.Tab03.Controls.Add(Me.Label25)
        Me.Tab03.Controls.Add(Me.Button22)
        Me.Tab03.Location = New System.Drawing.Point(4, 21)
        Me.Tab03.Name = "Tab03"
        Me.Tab03.Size = New System.Drawing.Size(784, 391)
        Me.Tab03.TabIndex = 2
        Me.Tab03.Text = "祝祭日ﾌﾟﾛﾊﾟﾃｨ & ﾒｿｯﾄﾞ"
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(232, 248)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(528, 24)
        Me.Label32.TabIndex = 13
        Me.Label32.Text = "GetYearHolyDaysﾒｿｯﾄﾞで計算した年の祝祭日(Date型)、名称(Variant)を返し" & _
            "ます。YearHolyDaysCountﾌﾟﾛﾊﾟﾃｨと組合せて使用します。"
        '
        'Button27
        '
        Me.Button27.Location = New System.Drawing.Point(8, 248)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(216, 24)
        Me.Button27.TabIndex = 12
        Me.Button27.Text = "YearHolyDaysﾌﾟﾛﾊﾟﾃｨ"
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(232, 200)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(528, 24)
        Me.Label31.TabIndex = 11
        Me.Label31.Text = "GetYearHolyDaysﾒｿｯﾄﾞで計算した年の祝祭日の日数を返します。振替休日もｶｳﾝﾄさ" & _
            "れた値です。(Short型)"
        '
        'Button26
        '
        Me.Button26.Location = New System.Drawing.Point(8, 200)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(216, 24)
        Me.Button26.TabIndex = 10
        Me.Button26.Text = "YearHolyDaysCountﾌﾟﾛﾊﾟﾃｨ"
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(232, 152)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(528, 40)
        Me.Label30.TabIndex = 9
        Me.Label30.Text = "引数の年（西暦4桁／Short型）に関する祝祭日の計算を行います。計算結果はYear" & _
            "HolyDaysCount、YearHolyDaysﾌﾟﾛﾊﾟﾃｨに格納されます。このﾒｿｯﾄﾞ実行後にYearH" & _
            "olyDaysCount、YearHolyDaysﾌﾟﾛﾊﾟﾃｨで結果が確認できます。"
        '
        'Button25
        '
        Me.Button25.Location = New System.Drawing.Point(8, 152)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(216, 24)
        Me.Button25.TabIndex = 8
        Me.Button25.Text = "GetYearHolyDaysﾒｿｯﾄﾞ"
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(232, 112)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(528, 24)
        Me.Label29.TabIndex = 7
        Me.Label29.Text = "現在表示されている年月の祝祭日の日付(Date型)、名称(Object型)、振替休日区分" & _
            "(Boolean型)を返します。CurHolyDaysCountﾌﾟﾛﾊﾟﾃｨと組合せて使用します。"
        '
        'Button24
        '
        Me.Button24.Location = New System.Drawing.Point(8, 112)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(216, 24)
        Me.Button24.TabIndex = 6
        Me.Button24.Text = "CurHolyDaysﾌﾟﾛﾊﾟﾃｨ"
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(232, 72)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(528, 16)
        Me.Label28.TabIndex = 5
        Me.Label28.Text = "現在表示されている年月の祝祭日の日数を返します。振替休日もｶｳﾝﾄされた値です。(Ｓh" & _
            "ort型)"
        '
        'Button23
        '
        Me.Button23.Location = New System.Drawing.Point(8, 64)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(216, 24)
        Me.Button23.TabIndex = 4
        Me.Button23.Text = "CurHolyDaysCountﾌﾟﾛﾊﾟﾃｨ"
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(232, 40)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(528, 16)
        Me.Label27.TabIndex = 3
        Me.Label27.Text = "ﾌﾟﾛﾊﾟﾃｨﾍﾟｰｼﾞのﾁｪｯｸをはずした場合は、ｶﾚﾝﾀﾞｰ表示や以下のﾌﾟﾛﾊﾟﾃｨ、" & _
            "ﾒｿｯﾄﾞは機能しません。"
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(232, 24)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(528, 16)
        Me.Label26.TabIndex = 2
        Me.Label26.Text = "設定はﾌﾟﾛﾊﾟﾃｨﾍﾟｰｼﾞ『祝祭日を有効にする(UseHolyday)』ﾁｪｯｸﾎﾞｯｸｽで" & _
            "行います。"
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(232, 8)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(528, 16)
        Me.Label25.TabIndex = 1
        Me.Label25.Text = "祝祭日の使用可／使用不可を返します。( 1 - 使用可 , 0 - 使用不可 ) "
        '
        'Button22
        '
        Me.Button22.Location = New System.Drawing.Point(8, 8)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(216, 24)
        Me.Button22.TabIndex = 0
        Me.Button22.Text = "UseHolyDayﾌﾟﾛﾊﾟﾃｨ"
        '
        'Tab04
        '
        Me.Tab04.Controls.Add(Me.Label47)
        Me.Tab04.Controls.Add(Me.Label37)
        Me.Tab04.Controls.Add(Me.Button32)
        Me.Tab04.Controls.Add(Me.Label36)
        Me.Tab04.Controls.Add(Me.Button31)
        Me.Tab04.Controls.Add(Me.Label35)
        Me.Tab04.Controls.Add(Me.Button30)
        Me.Tab04.Controls.Add(Me.Label34)
        Me.Tab04.Controls.Add(Me.Button29)
        Me.Tab04.Controls.Add(Me.Label33)
        Me.Tab04.Controls.Add(Me.Button28)
        Me.Tab04.Location = New System.Drawing.Point(4, 21)
        Me.Tab04.Name = "Tab04"
        Me.Tab04.Size = New System.Drawing.Size(784, 391)
        Me.Tab04.TabIndex = 3
        Me.Tab04.Text = "ﾕｰｻﾞｰ日付 ﾌﾟﾛﾊﾟﾃｨ & ﾒｿｯﾄﾞ"
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.White
        Me.Label47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label47.Location = New System.Drawing.Point(8, 8)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(760, 40)
        Me.Label47.TabIndex = 10
        Me.Label47.Text = "ﾕｰｻﾞｰ日付は誕生日や記念日等、利用者固有の指定日付です。ﾕｰｻﾞｰ日付の各日付の登録" & _
            "はﾌﾟﾛﾊﾟﾃｨﾍﾟｰｼﾞ『全般』ﾀﾌﾞの日付設定ﾌｧｲﾙ、又はﾕｰｻﾞｰ日付ﾀﾌﾞで行えます。実行ﾓｰﾄﾞでは各ﾕ" & _
            "ｰｻﾞｰ日付ﾌﾟﾛﾊﾟﾃｨに関する値の取得のみが可能です。"
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(200, 232)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(568, 32)
        Me.Label37.TabIndex = 9
        Me.Label37.Text = "GetYearUserDaysﾒｿｯﾄﾞで計算した年のﾕｰｻﾞｰ日付(Date型)、名称(Variant)を返し" & _
            "ます。YearUserDaysCountﾌﾟﾛﾊﾟﾃｨと組合せて使用します。"
        '
        'Button32
        '
        Me.Button32.Location = New System.Drawing.Point(8, 232)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(184, 24)
        Me.Button32.TabIndex = 8
        Me.Button32.Text = "YearUserDaysﾌﾟﾛﾊﾟﾃｨ"
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(200, 200)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(568, 24)
        Me.Label36.TabIndex = 7
        Me.Label36.Text = "GetYearUserDaysﾒｿｯﾄﾞで計算した年のﾕｰｻﾞｰ日付の日数を返します。(Short型)"
        '
        'Button31
        '
        Me.Button31.Location = New System.Drawing.Point(8, 192)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(184, 24)
        Me.Button31.TabIndex = 6
        Me.Button31.Text = "YearUsrDaysCountﾌﾟﾛﾊﾟﾃｨ"
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(200, 136)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(568, 40)
        Me.Label35.TabIndex = 5
        Me.Label35.Text = "引数の年（西暦4桁／Short型）に関するﾕｰｻﾞｰ日付の計算を行います。計算結果は" & _
            "YearUserDaysCount、YearUserDaysﾌﾟﾛﾊﾟﾃｨに格納されます。このﾒｿｯﾄﾞ実行" & _
            "後にYearUserDaysCount、YearUserDaysﾌﾟﾛﾊﾟﾃｨで結果が確認できます。"
        '
        'Button30
        '
        Me.Button30.Location = New System.Drawing.Point(8, 136)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(184, 24)
        Me.Button30.TabIndex = 4
        Me.Button30.Text = "GetYearUserDaysﾒｿｯﾄﾞ"
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(200, 104)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(568, 32)
        Me.Label34.TabIndex = 3
        Me.Label34.Text = "現在表示されている年月のﾕｰｻﾞｰ日付(Date型)、名称(Object型)を返します。Cur" & _
            "UserDaysCountﾌﾟﾛﾊﾟﾃｨと組合せて使用します。"
        '
        'Button29
        '
        Me.Button29.Location = New System.Drawing.Point(8, 96)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(184, 24)
        Me.Button29.TabIndex = 2
        Me.Button29.Text = "CurUserDaysﾌﾟﾛﾊﾟﾃｨ"
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(200, 64)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(568, 16)
        Me.Label33.TabIndex = 1
        Me.Label33.Text = "現在表示されている年月のﾕｰｻﾞｰ日付の日数を返します。(Short型)"
        '
        'Button28
        '
        Me.Button28.Location = New System.Drawing.Point(8, 56)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(184, 24)
        Me.Button28.TabIndex = 0
        Me.Button28.Text = "CurUserDaysCountﾌﾟﾛﾊﾟﾃｨ"
        '
        'Tab05
        '
        Me.Tab05.Controls.Add(Me.Label44)
        Me.Tab05.Controls.Add(Me.Button38)
        Me.Tab05.Controls.Add(Me.Label43)
        Me.Tab05.Controls.Add(Me.Button37)
        Me.Tab05.Controls.Add(Me.Label42)
        Me.Tab05.Controls.Add(Me.Button36)
        Me.Tab05.Controls.Add(Me.Label41)
        Me.Tab05.Controls.Add(Me.Button35)
        Me.Tab05.Controls.Add(Me.Label40)
        Me.Tab05.Controls.Add(Me.Button34)
        Me.Tab05.Controls.Add(Me.Label39)
        Me.Tab05.Controls.Add(Me.Button33)
        Me.Tab05.Controls.Add(Me.Label38)
        Me.Tab05.Location = New System.Drawing.Point(4, 21)
        Me.Tab05.Name = "Tab05"
        Me.Tab05.Size = New System.Drawing.Size(784, 391)
        Me.Tab05.TabIndex = 4
        Me.Tab05.Text = "無効日付  ﾌﾟﾛﾊﾟﾃｨ & ﾒｿｯﾄﾞ"
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(232, 264)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(528, 24)
        Me.Label44.TabIndex = 12
        Me.Label44.Text = "全ての無効日付(Date型)を返します。DisableDaysCountﾌﾟﾛﾊﾟﾃｨと組合せて使用し" & _
            "ます。"
        '
        'Button38
        '
        Me.Button38.Location = New System.Drawing.Point(16, 256)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(200, 24)
        Me.Button38.TabIndex = 11
        Me.Button38.Text = "DisableDaysﾌﾟﾛﾊﾟﾃｨ"
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(232, 224)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(528, 24)
        Me.Label43.TabIndex = 10
        Me.Label43.Text = "無効日付の日数を返します。(Short型)"
        '
        'Button37
        '
        Me.Button37.Location = New System.Drawing.Point(16, 216)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(200, 24)
        Me.Button37.TabIndex = 9
        Me.Button37.Text = "DisableDaysCountﾌﾟﾛﾊﾟﾃｨ"
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(232, 184)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(528, 24)
        Me.Label42.TabIndex = 8
        Me.Label42.Text = "引数の日付(Date型)の無効状態を返します。Trueであれば無効状態です。(Boolean型)"
        '
        'Button36
        '
        Me.Button36.Location = New System.Drawing.Point(16, 176)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(200, 24)
        Me.Button36.TabIndex = 7
        Me.Button36.Text = "DisableExistsﾌﾟﾛﾊﾟﾃｨ"
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(232, 144)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(528, 24)
        Me.Label41.TabIndex = 6
        Me.Label41.Text = "既に無効日付として登録されている全ての日付の無効状態を解除し、入力可能な状態に戻します。"
        '
        'Button35
        '
        Me.Button35.Location = New System.Drawing.Point(16, 136)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(200, 24)
        Me.Button35.TabIndex = 5
        Me.Button35.Text = "ClearDisableDaysﾒｿｯﾄﾞ"
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(232, 96)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(528, 24)
        Me.Label40.TabIndex = 4
        Me.Label40.Text = "引数の日付(Date型)に関する無効状態を解除し、入力可能な状態に戻します。無効日付として" & _
            "登録されていない日付を解除しようとするとﾄﾗｯﾌﾟ可能なｴﾗｰが起きます。"
        '
        'Button34
        '
        Me.Button34.Location = New System.Drawing.Point(16, 96)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(200, 24)
        Me.Button34.TabIndex = 3
        Me.Button34.Text = "RemoveDisableDateﾒｿｯﾄﾞ"
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(232, 56)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(528, 24)
        Me.Label39.TabIndex = 2
        Me.Label39.Text = "引数の日付(Date型)を無効日付として登録します。登録された無効日付ｾﾙの前景色が変わります" & _
            "。既に無効化されている日付を登録しようとするとﾄﾗｯﾌﾟ可能なｴﾗｰが起きます。"
        '
        'Button33
        '
        Me.Button33.Location = New System.Drawing.Point(16, 56)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(200, 24)
        Me.Button33.TabIndex = 1
        Me.Button33.Text = "AddDisableDateﾒｿｯﾄﾞ"
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.White
        Me.Label38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label38.Location = New System.Drawing.Point(16, 16)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(736, 32)
        Me.Label38.TabIndex = 0
        Me.Label38.Text = "無効日付は入力(選択)不可とする日付です。日付ｾﾙをﾏｳｽでｸﾘｯｸしても選択状態にならず、" & _
            "ｲﾍﾞﾝﾄも起きません。但し、AddOnDateﾒｿｯﾄﾞ による日付選択は可能です。無効日付の登録／削" & _
            "除は実行ﾓｰﾄﾞで以下のﾒｿｯﾄﾞを使用して行います。"
        '
        'Tab06
        '
        Me.Tab06.Controls.Add(Me.Label55)
        Me.Tab06.Controls.Add(Me.Button47)
        Me.Tab06.Controls.Add(Me.Label54)
        Me.Tab06.Controls.Add(Me.Button46)
        Me.Tab06.Controls.Add(Me.Label53)
        Me.Tab06.Controls.Add(Me.Button45)
        Me.Tab06.Controls.Add(Me.Label52)
        Me.Tab06.Controls.Add(Me.Button44)
        Me.Tab06.Controls.Add(Me.Label51)
        Me.Tab06.Controls.Add(Me.Button43)
        Me.Tab06.Controls.Add(Me.Label50)
        Me.Tab06.Controls.Add(Me.Button42)
        Me.Tab06.Controls.Add(Me.Label49)
        Me.Tab06.Controls.Add(Me.Button41)
        Me.Tab06.Controls.Add(Me.Label48)
        Me.Tab06.Controls.Add(Me.Button40)
        Me.Tab06.Controls.Add(Me.Label46)
        Me.Tab06.Controls.Add(Me.Button39)
        Me.Tab06.Controls.Add(Me.Label45)
        Me.Tab06.Location = New System.Drawing.Point(4, 21)
        Me.Tab06.Name = "Tab06"
        Me.Tab06.Size = New System.Drawing.Size(784, 391)
        Me.Tab06.TabIndex = 5
        Me.Tab06.Text = "選択日付 ﾌﾟﾛﾊﾟﾃｨ & ﾒｿｯﾄﾞ"
        '
        'Label55
        '
        Me.Label55.Location = New System.Drawing.Point(208, 320)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(544, 32)
        Me.Label55.TabIndex = 18
        Me.Label55.Text = "OnDaysﾌﾟﾛﾊﾟﾃｨに返す選択日付の並び替えを行います。引数に (""Entry"" - 入力順 , ""Asc"" - 昇順 , ""Desc"" - 降順)のいずれかを指定します。ﾒｿｯﾄﾞ実行後に" & _
            "OnDaysﾌﾟﾛﾊﾟﾃｨの値を確認してください。"
        '
        'Button47
        '
        Me.Button47.Location = New System.Drawing.Point(8, 312)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(192, 24)
        Me.Button47.TabIndex = 17
        Me.Button47.Text = "SortOnDaysﾒｿｯﾄﾞ"
        '
        'Label54
        '
        Me.Label54.Location = New System.Drawing.Point(208, 288)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(544, 16)
        Me.Label54.TabIndex = 16
        Me.Label54.Text = "既に選択日付として登録されている全ての日付の選択状態を解除し、非選択状態に戻します。"
        '
        'Button46
        '
        Me.Button46.Location = New System.Drawing.Point(8, 280)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(192, 24)
        Me.Button46.TabIndex = 15
        Me.Button46.Text = "ClearOnDaysﾒｿｯﾄﾞ"
        '
        'Label53
        '
        Me.Label53.Location = New System.Drawing.Point(208, 248)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(544, 24)
        Me.Label53.TabIndex = 14
        Me.Label53.Text = "引数の日付(Date型)に関する選択状態を解除し、非選択状態に戻します。選択日付として登録" & _
            "されていない日付を解除しようとするとﾄﾗｯﾌﾟ可能なｴﾗｰが起きます。"
        '
        'Button45
        '
        Me.Button45.Location = New System.Drawing.Point(8, 248)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(192, 24)
        Me.Button45.TabIndex = 13
        Me.Button45.Text = "RemoveOnDateﾒｿｯﾄﾞ"
        '
        'Label52
        '
        Me.Label52.Location = New System.Drawing.Point(208, 224)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(544, 16)
        Me.Label52.TabIndex = 12
        Me.Label52.Text = "引数の日付(Date型)の選択状態を返します。Trueであれば選択状態です。(Boolean型)"
        '
        'Button44
        '
        Me.Button44.Location = New System.Drawing.Point(8, 216)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(192, 24)
        Me.Button44.TabIndex = 11
        Me.Button44.Text = "OnExistsﾌﾟﾛﾊﾟﾃｨ"
        '
        'Label51
        '
        Me.Label51.Location = New System.Drawing.Point(208, 192)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(544, 16)
        Me.Label51.TabIndex = 10
        Me.Label51.Text = "AddOnDateﾒｿｯﾄﾞ①と同様ですが、選択日付の背景色を緑色に変更します。"
        '
        'Button43
        '
        Me.Button43.Location = New System.Drawing.Point(8, 184)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(192, 24)
        Me.Button43.TabIndex = 9
        Me.Button43.Text = "AddOnDateﾒｿｯﾄﾞ②"
        '
        'Label50
        '
        Me.Label50.Location = New System.Drawing.Point(208, 152)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(544, 24)
        Me.Label50.TabIndex = 8
        Me.Label50.Text = "引数の日付(Date型)を選択日付として登録します。登録された選択日付ｾﾙの背景色が変わります" & _
            "。既に選択状態になっている日付を登録しようとするとﾄﾗｯﾌﾟ可能なｴﾗｰが起きます。"
        '
        'Button42
        '
        Me.Button42.Location = New System.Drawing.Point(8, 152)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(192, 24)
        Me.Button42.TabIndex = 7
        Me.Button42.Text = "AddOnDateﾒｿｯﾄﾞ①"
        '
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(208, 128)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(552, 16)
        Me.Label49.TabIndex = 6
        Me.Label49.Text = "選択(On)状態になった直前の日付を返します。選択日付がない場合はNullが返ります。(Object" & _
            "型)"
        '
        'Button41
        '
        Me.Button41.Location = New System.Drawing.Point(8, 120)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(192, 24)
        Me.Button41.TabIndex = 5
        Me.Button41.Text = "CurOnDateﾌﾟﾛﾊﾟﾃｨ"
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(208, 88)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(560, 24)
        Me.Label48.TabIndex = 4
        Me.Label48.Text = "選択状態になっている全ての日付(Date型)を返します。返す順番はSortOnDaysﾒｿｯ" & _
            "ﾄﾞで制御できます。OnDaysCountﾌﾟﾛﾊﾟﾃｨと組合せて使用します。"
        '
        'Button40
        '
        Me.Button40.Location = New System.Drawing.Point(8, 88)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(192, 24)
        Me.Button40.TabIndex = 3
        Me.Button40.Text = "OnDaysﾌﾟﾛﾊﾟﾃｨ"
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(208, 64)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(560, 16)
        Me.Label46.TabIndex = 2
        Me.Label46.Text = "選択(On)状態になっている日付の日数を返します。(Short型)"
        '
        'Button39
        '
        Me.Button39.Location = New System.Drawing.Point(8, 56)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(192, 24)
        Me.Button39.TabIndex = 1
        Me.Button39.Text = "OnDaysCountﾌﾟﾛﾊﾟﾃｨ"
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.White
        Me.Label45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label45.Location = New System.Drawing.Point(8, 8)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(760, 40)
        Me.Label45.TabIndex = 0
        Me.Label45.Text = "選択日付とは日付ｾﾙのﾏｳｽｸﾘｯｸ、又はﾒｿｯﾄﾞによって選択(On)状態となっている日付を意味します" & _
            "。選択日付はﾌﾟﾛﾊﾟﾃｨを参照することにより取り出すことができます。選択状態にある日付は、" & _
            "ﾏｳｽｸﾘｯｸ、又はﾒｿｯﾄﾞによって非選択(Off)状態にすることができます。ﾏｳｽｸﾘｯｸでいくつかの日付を" & _
            "選択してから実行してみてください。全般ﾀﾌﾞにある『MultiSel』ﾌﾟﾛﾊﾟﾃｨの" & _
            "値で複数／単一選択の切り替えができます。"
        '
        'Tab07
        '
        Me.Tab07.Controls.Add(Me.Label60)
        Me.Tab07.Controls.Add(Me.Button51)
        Me.Tab07.Controls.Add(Me.Label59)
        Me.Tab07.Controls.Add(Me.Button50)
        Me.Tab07.Controls.Add(Me.Label58)
        Me.Tab07.Controls.Add(Me.Button49)
        Me.Tab07.Controls.Add(Me.Label57)
        Me.Tab07.Controls.Add(Me.Button48)
        Me.Tab07.Controls.Add(Me.Label56)
        Me.Tab07.Location = New System.Drawing.Point(4, 21)
        Me.Tab07.Name = "Tab07"
        Me.Tab07.Size = New System.Drawing.Size(784, 391)
        Me.Tab07.TabIndex = 6
        Me.Tab07.Text = "ﾍﾟｰｼﾞに関するﾌﾟﾛﾊﾟﾃｨ"
        '
        'Label60
        '
        Me.Label60.Location = New System.Drawing.Point(208, 168)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(544, 16)
        Me.Label60.TabIndex = 8
        Me.Label60.Text = "引数の年、月(Short型)が存在するﾍﾟｰｼﾞを返します。(Short型)" & _
            "  年月が存在しない場合は 0 が返ります。"
        '
        'Button51
        '
        Me.Button51.Location = New System.Drawing.Point(16, 160)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(184, 24)
        Me.Button51.TabIndex = 7
        Me.Button51.Text = "ymPageﾌﾟﾛﾊﾟﾃｨ"
        '
        'Label59
        '
        Me.Label59.Location = New System.Drawing.Point(208, 128)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(552, 24)
        Me.Label59.TabIndex = 6
        Me.Label59.Text = "引数のﾍﾟｰｼﾞ(Short型)に関する情報を返します。存在しないﾍﾟｰｼﾞを指定した場合は、ﾄﾗｯﾌﾟ可能な" & _
            "ｴﾗｰが発生します。"
        '
        'Button50
        '
        Me.Button50.Location = New System.Drawing.Point(16, 120)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(184, 24)
        Me.Button50.TabIndex = 5
        Me.Button50.Text = "PageInfoﾌﾟﾛﾊﾟﾃｨ"
        '
        'Label58
        '
        Me.Label58.Location = New System.Drawing.Point(208, 96)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(552, 16)
        Me.Label58.TabIndex = 4
        Me.Label58.Text = "現在のﾍﾟｰｼﾞに関する情報を返します。"
        '
        'Button49
        '
        Me.Button49.Location = New System.Drawing.Point(16, 88)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(184, 24)
        Me.Button49.TabIndex = 3
        Me.Button49.Text = "CurPageInfoﾌﾟﾛﾊﾟﾃｨ"
        '
        'Label57
        '
        Me.Label57.Location = New System.Drawing.Point(208, 64)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(552, 16)
        Me.Label57.TabIndex = 2
        Me.Label57.Text = "ｶﾚﾝﾀﾞｰの総ﾍﾟｰｼﾞ数を返します。(Short型)"
        '
        'Button48
        '
        Me.Button48.Location = New System.Drawing.Point(16, 56)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(184, 24)
        Me.Button48.TabIndex = 1
        Me.Button48.Text = "CalPageCountﾌﾟﾛﾊﾟﾃｨ"
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.Color.White
        Me.Label56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label56.Location = New System.Drawing.Point(16, 16)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(752, 24)
        Me.Label56.TabIndex = 0
        Me.Label56.Text = "ｶﾚﾝﾀﾞｰのﾍﾟｰｼﾞに関するﾌﾟﾛﾊﾟﾃｨです。"
        '
        'Tab08
        '
        Me.Tab08.Controls.Add(Me.Label79)
        Me.Tab08.Controls.Add(Me.Button60)
        Me.Tab08.Controls.Add(Me.Label76)
        Me.Tab08.Controls.Add(Me.Label77)
        Me.Tab08.Controls.Add(Me.txtInitMonth)
        Me.Tab08.Controls.Add(Me.txtInitYear)
        Me.Tab08.Controls.Add(Me.Label78)
        Me.Tab08.Controls.Add(Me.Label74)
        Me.Tab08.Controls.Add(Me.Label75)
        Me.Tab08.Controls.Add(Me.txtToMonth)
        Me.Tab08.Controls.Add(Me.txtToYear)
        Me.Tab08.Controls.Add(Me.Label73)
        Me.Tab08.Controls.Add(Me.Label72)
        Me.Tab08.Controls.Add(Me.Label71)
        Me.Tab08.Controls.Add(Me.txtFromMonth)
        Me.Tab08.Controls.Add(Me.txtFromYear)
        Me.Tab08.Controls.Add(Me.Label70)
        Me.Tab08.Controls.Add(Me.Label69)
        Me.Tab08.Controls.Add(Me.Button59)
        Me.Tab08.Controls.Add(Me.Label68)
        Me.Tab08.Controls.Add(Me.Button58)
        Me.Tab08.Controls.Add(Me.Label67)
        Me.Tab08.Controls.Add(Me.Button57)
        Me.Tab08.Controls.Add(Me.Label66)
        Me.Tab08.Controls.Add(Me.Button56)
        Me.Tab08.Controls.Add(Me.Label65)
        Me.Tab08.Controls.Add(Me.Button55)
        Me.Tab08.Controls.Add(Me.Label64)
        Me.Tab08.Controls.Add(Me.Button54)
        Me.Tab08.Controls.Add(Me.Label63)
        Me.Tab08.Controls.Add(Me.Button53)
        Me.Tab08.Controls.Add(Me.Label62)
        Me.Tab08.Controls.Add(Me.Button52)
        Me.Tab08.Controls.Add(Me.Label61)
        Me.Tab08.Location = New System.Drawing.Point(4, 21)
        Me.Tab08.Name = "Tab08"
        Me.Tab08.Size = New System.Drawing.Size(784, 391)
        Me.Tab08.TabIndex = 7
        Me.Tab08.Text = "ﾍﾟｰｼﾞに関するﾒｿｯﾄﾞ"
        '
        'Label79
        '
        Me.Label79.Location = New System.Drawing.Point(200, 368)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(552, 16)
        Me.Label79.TabIndex = 33
        Me.Label79.Text = "このﾎﾞﾀﾝを押すと今年の奇数月のみで構成されたｶﾚﾝﾀﾞｰが作成されます。"
        '
        'Button60
        '
        Me.Button60.Location = New System.Drawing.Point(16, 360)
        Me.Button60.Name = "Button60"
        Me.Button60.Size = New System.Drawing.Size(176, 24)
        Me.Button60.TabIndex = 32
        Me.Button60.Text = "変則ｶﾚﾝﾀﾞｰ作成ｻﾝﾌﾟﾙ"
        '
        'Label76
        '
        Me.Label76.Location = New System.Drawing.Point(736, 344)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(16, 16)
        Me.Label76.TabIndex = 31
        Me.Label76.Text = "月"
        '
        'Label77
        '
        Me.Label77.Location = New System.Drawing.Point(696, 344)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(16, 16)
        Me.Label77.TabIndex = 30
        Me.Label77.Text = "年"
        '
        'txtInitMonth
        '
        Me.txtInitMonth.Location = New System.Drawing.Point(712, 336)
        Me.txtInitMonth.Name = "txtInitMonth"
        Me.txtInitMonth.Size = New System.Drawing.Size(24, 19)
        Me.txtInitMonth.TabIndex = 29
        Me.txtInitMonth.Text = ""
        '
        'txtInitYear
        '
        Me.txtInitYear.Location = New System.Drawing.Point(648, 336)
        Me.txtInitYear.Name = "txtInitYear"
        Me.txtInitYear.Size = New System.Drawing.Size(48, 19)
        Me.txtInitYear.TabIndex = 28
        Me.txtInitYear.Text = ""
        '
        'Label78
        '
        Me.Label78.Location = New System.Drawing.Point(528, 344)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(112, 16)
        Me.Label78.TabIndex = 27
        Me.Label78.Text = "初期表示する年月 ： "
        '
        'Label74
        '
        Me.Label74.Location = New System.Drawing.Point(496, 344)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(16, 16)
        Me.Label74.TabIndex = 26
        Me.Label74.Text = "月"
        '
        'Label75
        '
        Me.Label75.Location = New System.Drawing.Point(448, 344)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(16, 16)
        Me.Label75.TabIndex = 25
        Me.Label75.Text = "年"
        '
        'txtToMonth
        '
        Me.txtToMonth.Location = New System.Drawing.Point(464, 336)
        Me.txtToMonth.Name = "txtToMonth"
        Me.txtToMonth.Size = New System.Drawing.Size(24, 19)
        Me.txtToMonth.TabIndex = 24
        Me.txtToMonth.Text = ""
        '
        'txtToYear
        '
        Me.txtToYear.Location = New System.Drawing.Point(400, 336)
        Me.txtToYear.Name = "txtToYear"
        Me.txtToYear.Size = New System.Drawing.Size(48, 19)
        Me.txtToYear.TabIndex = 23
        Me.txtToYear.Text = ""
        '
        'Label73
        '
        Me.Label73.Location = New System.Drawing.Point(376, 344)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(16, 16)
        Me.Label73.TabIndex = 22
        Me.Label73.Text = "～"
        '
        'Label72
        '
        Me.Label72.Location = New System.Drawing.Point(352, 344)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(16, 16)
        Me.Label72.TabIndex = 21
        Me.Label72.Text = "月"
        '
        'Label71
        '
        Me.Label71.Location = New System.Drawing.Point(312, 344)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(16, 16)
        Me.Label71.TabIndex = 20
        Me.Label71.Text = "年"
        '
        'txtFromMonth
        '
        Me.txtFromMonth.Location = New System.Drawing.Point(328, 336)
        Me.txtFromMonth.Name = "txtFromMonth"
        Me.txtFromMonth.Size = New System.Drawing.Size(24, 19)
        Me.txtFromMonth.TabIndex = 19
        Me.txtFromMonth.Text = ""
        '
        'txtFromYear
        '
        Me.txtFromYear.Location = New System.Drawing.Point(264, 336)
        Me.txtFromYear.Name = "txtFromYear"
        Me.txtFromYear.Size = New System.Drawing.Size(48, 19)
        Me.txtFromYear.TabIndex = 18
        Me.txtFromYear.Text = ""
        '
        'Label70
        '
        Me.Label70.Location = New System.Drawing.Point(200, 344)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(64, 16)
        Me.Label70.TabIndex = 17
        Me.Label70.Text = "表示期間 ： "
        '
        'Label69
        '
        Me.Label69.Location = New System.Drawing.Point(200, 288)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(552, 40)
        Me.Label69.TabIndex = 16
        Me.Label69.Text = "引数の先頭『年、月』～最終『年、月』でｶﾚﾝﾀﾞｰの表示期間を再構成します。それまで表" & _
            "示されていた年月や各種の日付情報は全てｸﾘｱされます。AddPageﾒｿｯﾄﾞと組み合わせ" & _
            "ることで偶数月、奇数月のみといった変則的なｶﾚﾝﾀﾞｰを作ることができます。下の年月ﾃｷｽﾄﾎﾞｯ" & _
            "ｸｽに値を入力してから実行してください。"
        '
        'Button59
        '
        Me.Button59.Location = New System.Drawing.Point(16, 288)
        Me.Button59.Name = "Button59"
        Me.Button59.Size = New System.Drawing.Size(176, 24)
        Me.Button59.TabIndex = 15
        Me.Button59.Text = "RestrictPageﾒｿｯﾄﾞ"
        '
        'Label68
        '
        Me.Label68.Location = New System.Drawing.Point(200, 248)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(552, 24)
        Me.Label68.TabIndex = 14
        Me.Label68.Text = "引数の年、月(Short型)をｶﾚﾝﾀﾞｰの最終ﾍﾟｰｼﾞに追加します。引数の年、月が既に存在す" & _
            "る場合はﾄﾗｯﾌﾟ可能なｴﾗｰが起きます。"
        '
        'Button58
        '
        Me.Button58.Location = New System.Drawing.Point(16, 240)
        Me.Button58.Name = "Button58"
        Me.Button58.Size = New System.Drawing.Size(176, 24)
        Me.Button58.TabIndex = 13
        Me.Button58.Text = "AddPageﾒｿｯﾄﾞ"
        '
        'Label67
        '
        Me.Label67.Location = New System.Drawing.Point(200, 216)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(552, 16)
        Me.Label67.TabIndex = 12
        Me.Label67.Text = "引数のﾍﾟｰｼﾞ(Short型)移動します。引数のﾍﾟｰｼﾞが存在しない場合は ﾄﾗｯﾌﾟ可能な ｴﾗｰが発生" & _
            "します。"
        '
        'Button57
        '
        Me.Button57.Location = New System.Drawing.Point(16, 208)
        Me.Button57.Name = "Button57"
        Me.Button57.Size = New System.Drawing.Size(176, 24)
        Me.Button57.TabIndex = 11
        Me.Button57.Text = "MoveDirectPageﾒｿｯﾄﾞ"
        '
        'Label66
        '
        Me.Label66.Location = New System.Drawing.Point(200, 176)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(552, 24)
        Me.Label66.TabIndex = 10
        Me.Label66.Text = "引数の年、月(Short型)が存在するﾍﾟｰｼﾞに移動します。引数の年月が存在しない場合は ﾄﾗ" & _
            "ｯﾌﾟ可能な ｴﾗｰが発生します。"
        '
        'Button56
        '
        Me.Button56.Location = New System.Drawing.Point(16, 168)
        Me.Button56.Name = "Button56"
        Me.Button56.Size = New System.Drawing.Size(176, 24)
        Me.Button56.TabIndex = 9
        Me.Button56.Text = "MoveDirectCalﾒｿｯﾄﾞ"
        '
        'Label65
        '
        Me.Label65.Location = New System.Drawing.Point(200, 144)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(552, 16)
        Me.Label65.TabIndex = 8
        Me.Label65.Text = "最終ﾍﾟｰｼﾞに移動します。"
        '
        'Button55
        '
        Me.Button55.Location = New System.Drawing.Point(16, 136)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(176, 24)
        Me.Button55.TabIndex = 7
        Me.Button55.Text = "MoveLastCalﾒｿｯﾄﾞ"
        '
        'Label64
        '
        Me.Label64.Location = New System.Drawing.Point(200, 112)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(552, 16)
        Me.Label64.TabIndex = 6
        Me.Label64.Text = "先頭ﾍﾟｰｼﾞに移動します。"
        '
        'Button54
        '
        Me.Button54.Location = New System.Drawing.Point(16, 104)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(176, 24)
        Me.Button54.TabIndex = 5
        Me.Button54.Text = "MoveFirstCalﾒｿｯﾄﾞ"
        '
        'Label63
        '
        Me.Label63.Location = New System.Drawing.Point(200, 80)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(552, 16)
        Me.Label63.TabIndex = 4
        Me.Label63.Text = "前ﾍﾟｰｼﾞに移動します。"
        '
        'Button53
        '
        Me.Button53.Location = New System.Drawing.Point(16, 72)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(176, 24)
        Me.Button53.TabIndex = 3
        Me.Button53.Text = "MovePrevCalﾒｿｯﾄﾞ"
        '
        'Label62
        '
        Me.Label62.Location = New System.Drawing.Point(200, 48)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(552, 16)
        Me.Label62.TabIndex = 2
        Me.Label62.Text = "次ﾍﾟｰｼﾞに移動します。"
        '
        'Button52
        '
        Me.Button52.Location = New System.Drawing.Point(16, 40)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(176, 24)
        Me.Button52.TabIndex = 1
        Me.Button52.Text = "MoveNextCalﾒｿｯﾄﾞ"
        '
        'Label61
        '
        Me.Label61.BackColor = System.Drawing.Color.White
        Me.Label61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label61.Location = New System.Drawing.Point(16, 16)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(744, 16)
        Me.Label61.TabIndex = 0
        Me.Label61.Text = "ｶﾚﾝﾀﾞｰのﾍﾟｰｼﾞに関するﾒｿｯﾄﾞです。"
        '
        'Tab09
        '
        Me.Tab09.Controls.Add(Me.txtHV)
        Me.Tab09.Controls.Add(Me.Label92)
        Me.Tab09.Controls.Add(Me.txtOverWrite)
        Me.Tab09.Controls.Add(Me.Label91)
        Me.Tab09.Controls.Add(Me.txtFilePath)
        Me.Tab09.Controls.Add(Me.Label90)
        Me.Tab09.Controls.Add(Me.txtEndDate)
        Me.Tab09.Controls.Add(Me.Label89)
        Me.Tab09.Controls.Add(Me.txtStartDate)
        Me.Tab09.Controls.Add(Me.Label88)
        Me.Tab09.Controls.Add(Me.Label87)
        Me.Tab09.Controls.Add(Me.Button65)
        Me.Tab09.Controls.Add(Me.Label86)
        Me.Tab09.Controls.Add(Me.Button64)
        Me.Tab09.Controls.Add(Me.txtTag)
        Me.Tab09.Controls.Add(Me.Label85)
        Me.Tab09.Controls.Add(Me.txtDate)
        Me.Tab09.Controls.Add(Me.Label84)
        Me.Tab09.Controls.Add(Me.Label83)
        Me.Tab09.Controls.Add(Me.Button63)
        Me.Tab09.Controls.Add(Me.Label82)
        Me.Tab09.Controls.Add(Me.Button62)
        Me.Tab09.Controls.Add(Me.Label81)
        Me.Tab09.Controls.Add(Me.Label80)
        Me.Tab09.Controls.Add(Me.Button61)
        Me.Tab09.Location = New System.Drawing.Point(4, 21)
        Me.Tab09.Name = "Tab09"
        Me.Tab09.Size = New System.Drawing.Size(784, 391)
        Me.Tab09.TabIndex = 8
        Me.Tab09.Text = "日付に関する共通ﾌﾟﾛﾊﾟﾃｨ & ﾒｿｯﾄﾞ"
        '
        'txtHV
        '
        Me.txtHV.Location = New System.Drawing.Point(392, 368)
        Me.txtHV.Name = "txtHV"
        Me.txtHV.Size = New System.Drawing.Size(24, 19)
        Me.txtHV.TabIndex = 24
        Me.txtHV.Text = "V"
        '
        'Label92
        '
        Me.Label92.Location = New System.Drawing.Point(192, 368)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(200, 16)
        Me.Label92.TabIndex = 23
        Me.Label92.Text = "出力方向(H - 列 , V - 行/規定値)："
        '
        'txtOverWrite
        '
        Me.txtOverWrite.Location = New System.Drawing.Point(616, 344)
        Me.txtOverWrite.Name = "txtOverWrite"
        Me.txtOverWrite.Size = New System.Drawing.Size(24, 19)
        Me.txtOverWrite.TabIndex = 22
        Me.txtOverWrite.Text = "0"
        '
        'Label91
        '
        Me.Label91.Location = New System.Drawing.Point(192, 344)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(416, 16)
        Me.Label91.TabIndex = 21
        Me.Label91.Text = "既にﾌｧｲﾙが存在する場合(True(-1) - 上書する , False(0) - 上書しない/規定値)："
        '
        'txtFilePath
        '
        Me.txtFilePath.Location = New System.Drawing.Point(328, 320)
        Me.txtFilePath.Name = "txtFilePath"
        Me.txtFilePath.Size = New System.Drawing.Size(432, 19)
        Me.txtFilePath.TabIndex = 20
        Me.txtFilePath.Text = ""
        '
        'Label90
        '
        Me.Label90.Location = New System.Drawing.Point(192, 320)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(104, 16)
        Me.Label90.TabIndex = 19
        Me.Label90.Text = "出力するﾌｧｲﾙﾊﾟｽ："
        '
        'txtEndDate
        '
        Me.txtEndDate.Location = New System.Drawing.Point(432, 296)
        Me.txtEndDate.Name = "txtEndDate"
        Me.txtEndDate.Size = New System.Drawing.Size(72, 19)
        Me.txtEndDate.TabIndex = 18
        Me.txtEndDate.Text = ""
        '
        'Label89
        '
        Me.Label89.Location = New System.Drawing.Point(408, 296)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(40, 16)
        Me.Label89.TabIndex = 17
        Me.Label89.Text = "～"
        '
        'txtStartDate
        '
        Me.txtStartDate.Location = New System.Drawing.Point(328, 296)
        Me.txtStartDate.Name = "txtStartDate"
        Me.txtStartDate.Size = New System.Drawing.Size(72, 19)
        Me.txtStartDate.TabIndex = 16
        Me.txtStartDate.Text = ""
        '
        'Label88
        '
        Me.Label88.Location = New System.Drawing.Point(192, 296)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(136, 16)
        Me.Label88.TabIndex = 15
        Me.Label88.Text = "出力範囲(yyyy/mm/dd)："
        '
        'Label87
        '
        Me.Label87.Location = New System.Drawing.Point(192, 248)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(568, 48)
        Me.Label87.TabIndex = 14
        Me.Label87.Text = "引数の開始日付(Date型)～終了日付(Date型)までの日付情報をCSV形式のﾃｷｽﾄﾌｧ" & _
            "ｲﾙに出力します。出力する情報は""日付"",""曜日"",""六曜の名称"",""祝祭日" & _
            "の名称"",""ﾕｰｻﾞｰ日付の名称"",""日付Tag値""です。又、出力する方向" & _
            "（行／列）の指定ができます。下のﾃｷｽﾄﾎﾞｯｸｽに日付、出力ﾌｧｲﾙﾊﾟｽ、出力方向を入力して実行し" & _
            "てください。"
        '
        'Button65
        '
        Me.Button65.Location = New System.Drawing.Point(8, 248)
        Me.Button65.Name = "Button65"
        Me.Button65.Size = New System.Drawing.Size(176, 24)
        Me.Button65.TabIndex = 13
        Me.Button65.Text = "CalExportﾒｿｯﾄﾞ"
        '
        'Label86
        '
        Me.Label86.Location = New System.Drawing.Point(192, 224)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(576, 24)
        Me.Label86.TabIndex = 12
        Me.Label86.Text = "全ての日付に関する選択状態、無効状態、Tag値をｸﾘｱします。"
        '
        'Button64
        '
        Me.Button64.Location = New System.Drawing.Point(8, 216)
        Me.Button64.Name = "Button64"
        Me.Button64.Size = New System.Drawing.Size(176, 24)
        Me.Button64.TabIndex = 11
        Me.Button64.Text = "Resetﾒｿｯﾄﾞ"
        '
        'txtTag
        '
        Me.txtTag.Location = New System.Drawing.Point(304, 192)
        Me.txtTag.Name = "txtTag"
        Me.txtTag.Size = New System.Drawing.Size(456, 19)
        Me.txtTag.TabIndex = 10
        Me.txtTag.Text = ""
        '
        'Label85
        '
        Me.Label85.Location = New System.Drawing.Point(248, 192)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(48, 16)
        Me.Label85.TabIndex = 9
        Me.Label85.Text = "Tag値："
        '
        'txtDate
        '
        Me.txtDate.Location = New System.Drawing.Point(304, 168)
        Me.txtDate.Name = "txtDate"
        Me.txtDate.Size = New System.Drawing.Size(88, 19)
        Me.txtDate.TabIndex = 8
        Me.txtDate.Text = ""
        '
        'Label84
        '
        Me.Label84.Location = New System.Drawing.Point(192, 168)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(112, 16)
        Me.Label84.TabIndex = 7
        Me.Label84.Text = "日付(yyyy/mm/dd)："
        '
        'Label83
        '
        Me.Label83.Location = New System.Drawing.Point(192, 128)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(576, 24)
        Me.Label83.TabIndex = 6
        Me.Label83.Text = "引数の日付(Date型)に関するTag値、選択状態、祝祭日、ﾕｰｻﾞｰ日付、無効状態、六曜" & _
            "日等の情報を返します。下のﾃｷｽﾄﾎﾞｯｸｽに参照したい日付を入力して実行してください。"
        '
        'Button63
        '
        Me.Button63.Location = New System.Drawing.Point(8, 120)
        Me.Button63.Name = "Button63"
        Me.Button63.Size = New System.Drawing.Size(176, 24)
        Me.Button63.TabIndex = 5
        Me.Button63.Text = "DateInfoﾌﾟﾛﾊﾟﾃｨ"
        '
        'Label82
        '
        Me.Label82.Location = New System.Drawing.Point(192, 96)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(568, 16)
        Me.Label82.TabIndex = 4
        Me.Label82.Text = "日付のTag値を全て削除します。"
        '
        'Button62
        '
        Me.Button62.Location = New System.Drawing.Point(8, 88)
        Me.Button62.Name = "Button62"
        Me.Button62.Size = New System.Drawing.Size(176, 24)
        Me.Button62.TabIndex = 3
        Me.Button62.Text = "ClearDateTagﾒｿｯﾄﾞ"
        '
        'Label81
        '
        Me.Label81.Location = New System.Drawing.Point(192, 40)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(576, 40)
        Me.Label81.TabIndex = 2
        Me.Label81.Text = "引数で指定された日付(Date型)のTag値(Object型)を登録(上書)します。Tag" & _
            "値はその日付固有のメモのようなもので、使い方は自由です。空白値やNull値を指定した場合はTaskCa" & _
            "lｺﾝﾄﾛｰﾙ内部のﾘｽﾄから削除されます。下のﾃｷｽﾄﾎﾞｯｸｽに日付とTag値を入力してから実行してください" & _
            "。結果はDateInfoﾌﾟﾛﾊﾟﾃｨで確認できます。"
        '
        'Label80
        '
        Me.Label80.BackColor = System.Drawing.Color.White
        Me.Label80.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label80.Location = New System.Drawing.Point(8, 8)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(760, 16)
        Me.Label80.TabIndex = 1
        Me.Label80.Text = "日付に関する共通ﾌﾟﾛﾊﾟﾃｨ,ﾒｿｯﾄﾞです。"
        '
        'Button61
        '
        Me.Button61.Location = New System.Drawing.Point(8, 32)
        Me.Button61.Name = "Button61"
        Me.Button61.Size = New System.Drawing.Size(176, 24)
        Me.Button61.TabIndex = 0
        Me.Button61.Text = "RegDateTagﾒｿｯﾄﾞ"
        '
        'Tab10
        '
        Me.Tab10.Controls.Add(Me.lstEvent)
        Me.Tab10.Location = New System.Drawing.Point(4, 21)
        Me.Tab10.Name = "Tab10"
        Me.Tab10.Size = New System.Drawing.Size(784, 391)
        Me.Tab10.TabIndex = 9
        Me.Tab10.Text = "ｲﾍﾞﾝﾄ"
        '
        'lstEvent
        '
        Me.lstEvent.ItemHeight = 12
        Me.lstEvent.Items.AddRange(New Object() { _
            "TaskCalｺﾝﾄﾛｰﾙには ﾏｳｽｸﾘｯｸによって日付が選択／非選択状態へ遷移する際に起きる４つのｲﾍﾞﾝﾄがあります。", _
            "無効日付に対するﾏｳｽｸﾘｯｸやﾒｿｯﾄﾞによる選択／非選択状態の切り替え時には起きません。", _
            "各ｲﾍﾞﾝﾄからはいくつかの引数を受け取ります。", _
            "引数の詳細は、このｻﾝﾌﾟﾙﾌｫｰﾑをﾃﾞｻﾞｲﾝﾓｰﾄﾞにしてからTaskCalｺﾝﾄﾛｰﾙをﾀﾞﾌﾞﾙｸﾘｯｸすると", _
            "表示されるｲﾍﾞﾝﾄ内のｺｰﾄﾞを参照してください。", _
            "", _
            "①BeforeOnDateｲﾍﾞﾝﾄ", _
            "  日付が選択状態(Off → On)になる直前に起きるｲﾍﾞﾝﾄです。", _
            "  Cancel引数に True を設定するとｲﾍﾞﾝﾄがｷｬﾝｾﾙされ選択状態にならず、", _
            "  AfterOnDateｲﾍﾞﾝﾄも起きません。", _
            "", _
            "②AfterOnDateｲﾍﾞﾝﾄ", _
            "  日付が選択状態(Off → On)になった直後に起きるｲﾍﾞﾝﾄです。", _
            "  ｲﾍﾞﾝﾄから渡される引数に選択日付ごとの背景色を指定することが可能です。", _
            "", _
            "③BeforeOffDateｲﾍﾞﾝﾄ", _
            "  日付が非選択状態(On → Off)になる直前に起きるｲﾍﾞﾝﾄです。", _
            "  Cancel引数に True を設定するとｲﾍﾞﾝﾄがｷｬﾝｾﾙされ非選択状態にはならず、", _
            "  AfterOffDateｲﾍﾞﾝﾄも起きません。", _
            "", _
            "④AfterOffDateｲﾍﾞﾝﾄ", _
            "  日付が非選択状態(On → Off)になった直後に起きるｲﾍﾞﾝﾄです。", _
            "", _
            "TaskCalｺﾝﾄﾛｰﾙには ｶﾚﾝﾀﾞｰのﾍﾟｰｼﾞが移動する際に起きる２つのｲﾍﾞﾝﾄがあります。", _
            "ﾏｳｽｸﾘｯｸやﾒｿｯﾄﾞによる移動のいずれの場合でもｲﾍﾞﾝﾄは発生します。", _
            "但し、RestrictPageﾒｿｯﾄﾞによるﾍﾟｰｼﾞ切り替えの場合はｲﾍﾞﾝﾄは起きません。", _
            "各ｲﾍﾞﾝﾄからはいくつかの引数を受け取ります。", _
            "引数の詳細は、このｻﾝﾌﾟﾙﾌｫｰﾑをﾃﾞｻﾞｲﾝﾓｰﾄﾞにしてからTaskCalｺﾝﾄﾛｰﾙをﾀﾞﾌﾞﾙｸﾘｯｸすると", _
            "表示されるｲﾍﾞﾝﾄ内のｺｰﾄﾞを参照してください。", _
            "", _
            "①BeforeCalMoveｲﾍﾞﾝﾄ", _
            "  ﾍﾟｰｼﾞを移動する直前に起きるｲﾍﾞﾝﾄです。", _
            "  Cancel引数に True を設定するとｲﾍﾞﾝﾄがｷｬﾝｾﾙされﾍﾟｰｼﾞの移動は起きず、", _
            "  AfterCalMoveｲﾍﾞﾝﾄも起きません。", _
            "", _
            "②AfterCalMoveｲﾍﾞﾝﾄ", _
            "  ﾍﾟｰｼﾞを移動した直後に起きるｲﾍﾞﾝﾄです。"})
        Me.lstEvent.Location = New System.Drawing.Point(0, 8)
        Me.lstEvent.Name = "lstEvent"
        Me.lstEvent.Size = New System.Drawing.Size(776, 364)
        Me.lstEvent.TabIndex = 0
        '
        'Tab11
        '
        Me.Tab11.Controls.Add(Me.Label108)
        Me.Tab11.Controls.Add(Me.Label107)
        Me.Tab11.Controls.Add(Me.Label106)
        Me.Tab11.Controls.Add(Me.Label105)
        Me.Tab11.Controls.Add(Me.txtWeek)
        Me.Tab11.Controls.Add(Me.txtNumber)
        Me.Tab11.Controls.Add(Me.txtMonth)
        Me.Tab11.Controls.Add(Me.txtYear)
        Me.Tab11.Controls.Add(Me.Label104)
        Me.Tab11.Controls.Add(Me.Label103)
        Me.Tab11.Controls.Add(Me.Label102)
        Me.Tab11.Controls.Add(Me.Button75)
        Me.Tab11.Controls.Add(Me.Button74)
        Me.Tab11.Controls.Add(Me.Button73)
        Me.Tab11.Controls.Add(Me.Label101)
        Me.Tab11.Controls.Add(Me.Label100)
        Me.Tab11.Controls.Add(Me.Button72)
        Me.Tab11.Controls.Add(Me.Label99)
        Me.Tab11.Controls.Add(Me.Label98)
        Me.Tab11.Controls.Add(Me.Label97)
        Me.Tab11.Controls.Add(Me.Label96)
        Me.Tab11.Controls.Add(Me.Button71)
        Me.Tab11.Controls.Add(Me.Button70)
        Me.Tab11.Controls.Add(Me.Button69)
        Me.Tab11.Controls.Add(Me.Label95)
        Me.Tab11.Controls.Add(Me.Label94)
        Me.Tab11.Controls.Add(Me.Label93)
        Me.Tab11.Controls.Add(Me.Button68)
        Me.Tab11.Controls.Add(Me.Button67)
        Me.Tab11.Controls.Add(Me.Button66)
        Me.Tab11.Location = New System.Drawing.Point(4, 21)
        Me.Tab11.Name = "Tab11"
        Me.Tab11.Size = New System.Drawing.Size(784, 391)
        Me.Tab11.TabIndex = 10
        Me.Tab11.Text = "その他"
        '
        'Label108
        '
        Me.Label108.Location = New System.Drawing.Point(472, 368)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(184, 16)
        Me.Label108.TabIndex = 30
        Me.Label108.Text = "曜日( 日：1 , 月：2 ～ 土：7 )"
        '
        'Label107
        '
        Me.Label107.Location = New System.Drawing.Point(384, 368)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(48, 16)
        Me.Label107.TabIndex = 29
        Me.Label107.Text = "週目の"
        '
        'Label106
        '
        Me.Label106.Location = New System.Drawing.Point(288, 368)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(48, 16)
        Me.Label106.TabIndex = 28
        Me.Label106.Text = "月の第"
        '
        'Label105
        '
        Me.Label105.Location = New System.Drawing.Point(224, 368)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(16, 16)
        Me.Label105.TabIndex = 27
        Me.Label105.Text = "年"
        '
        'txtWeek
        '
        Me.txtWeek.Location = New System.Drawing.Point(432, 360)
        Me.txtWeek.Name = "txtWeek"
        Me.txtWeek.Size = New System.Drawing.Size(32, 19)
        Me.txtWeek.TabIndex = 26
        Me.txtWeek.Text = ""
        '
        'txtNumber
        '
        Me.txtNumber.Location = New System.Drawing.Point(336, 360)
        Me.txtNumber.Name = "txtNumber"
        Me.txtNumber.Size = New System.Drawing.Size(40, 19)
        Me.txtNumber.TabIndex = 25
        Me.txtNumber.Text = ""
        '
        'txtMonth
        '
        Me.txtMonth.Location = New System.Drawing.Point(248, 360)
        Me.txtMonth.Name = "txtMonth"
        Me.txtMonth.Size = New System.Drawing.Size(32, 19)
        Me.txtMonth.TabIndex = 24
        Me.txtMonth.Text = ""
        '
        'txtYear
        '
        Me.txtYear.Location = New System.Drawing.Point(168, 360)
        Me.txtYear.Name = "txtYear"
        Me.txtYear.Size = New System.Drawing.Size(48, 19)
        Me.txtYear.TabIndex = 23
        Me.txtYear.Text = ""
        '
        'Label104
        '
        Me.Label104.Location = New System.Drawing.Point(168, 312)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(584, 32)
        Me.Label104.TabIndex = 22
        Me.Label104.Text = "引数の年、月、曜日、週(全て数値)に該当する日付を返します。日付が存在しない場合はﾄﾗ" & _
            "ｯﾌﾟ可能なｴﾗｰが発生します。下のﾃｷｽﾄﾎﾞｯｸｽに値を入力してﾎﾞﾀﾝを押してください。"
        '
        'Label103
        '
        Me.Label103.Location = New System.Drawing.Point(168, 256)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(584, 16)
        Me.Label103.TabIndex = 21
        Me.Label103.Text = "引数の年、月(Integer型)の月末日を返します。(Date型)"
        '
        'Label102
        '
        Me.Label102.Location = New System.Drawing.Point(168, 224)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(584, 16)
        Me.Label102.TabIndex = 20
        Me.Label102.Text = "引数の年(Integer型)に関する閏年の判定を行います。(Boolean型)"
        '
        'Button75
        '
        Me.Button75.Location = New System.Drawing.Point(16, 304)
        Me.Button75.Name = "Button75"
        Me.Button75.Size = New System.Drawing.Size(144, 24)
        Me.Button75.TabIndex = 18
        Me.Button75.Text = "WhNumWday関数"
        '
        'Button74
        '
        Me.Button74.Location = New System.Drawing.Point(16, 248)
        Me.Button74.Name = "Button74"
        Me.Button74.Size = New System.Drawing.Size(144, 24)
        Me.Button74.TabIndex = 17
        Me.Button74.Text = "MLastDate関数"
        '
        'Button73
        '
        Me.Button73.Location = New System.Drawing.Point(16, 216)
        Me.Button73.Name = "Button73"
        Me.Button73.Size = New System.Drawing.Size(144, 24)
        Me.Button73.TabIndex = 16
        Me.Button73.Text = "UruDoshi関数"
        '
        'Label101
        '
        Me.Label101.BackColor = System.Drawing.Color.White
        Me.Label101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label101.Location = New System.Drawing.Point(16, 192)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(744, 16)
        Me.Label101.TabIndex = 15
        Me.Label101.Text = "【その他の関数】"
        '
        'Label100
        '
        Me.Label100.Location = New System.Drawing.Point(168, 160)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(584, 24)
        Me.Label100.TabIndex = 14
        Me.Label100.Text = "祝祭日の使用／非使用を制御するUseHolyDayﾌﾟﾛﾊﾟﾃｨはﾃﾞｻﾞｲﾝﾓｰﾄﾞのﾌﾟﾛﾊ" & _
            "ﾟﾃｨﾍﾟｰｼﾞでのみ設定可能です。実行ﾓｰﾄﾞでUseHolyDayﾌﾟﾛﾊﾟﾃｨに値を設定しよう" & _
            "とするとｴﾗｰが発生します。"
        '
        'Button72
        '
        Me.Button72.Location = New System.Drawing.Point(16, 160)
        Me.Button72.Name = "Button72"
        Me.Button72.Size = New System.Drawing.Size(144, 24)
        Me.Button72.TabIndex = 13
        Me.Button72.Text = "ｴﾗｰ処理ｻﾝﾌﾟﾙ1"
        '
        'Label99
        '
        Me.Label99.BackColor = System.Drawing.Color.White
        Me.Label99.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label99.Location = New System.Drawing.Point(16, 120)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(744, 32)
        Me.Label99.TabIndex = 12
        Me.Label99.Text = "【 ｴﾗｰ情報 】TaskCalｺﾝﾄﾛｰﾙのﾒｿｯﾄﾞ実行時やﾌﾟﾛﾊﾟﾃｨの参照／設定時にﾄﾗｯﾌﾟ可" & _
            "能なｴﾗｰが発生する場合があります。その際のｴﾗｰ情報はCalErrorｵﾌﾞｼﾞｪｸﾄのNumﾌﾟﾛﾊﾟﾃ" & _
            "ｨ(ｴﾗｰ番号)とDescriptionﾌﾟﾛﾊﾟﾃｨ(ｴﾗｰ内容記述)に格納されます。"
        '
        'Label98
        '
        Me.Label98.Location = New System.Drawing.Point(560, 88)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(216, 24)
        Me.Label98.TabIndex = 11
        Me.Label98.Text = "全ての日付の色を設定前の状態に戻します。"
        '
        'Label97
        '
        Me.Label97.Location = New System.Drawing.Point(560, 56)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(216, 24)
        Me.Label97.TabIndex = 10
        Me.Label97.Text = "個々の日付の背景色を設定前の状態に戻します。"
        '
        'Label96
        '
        Me.Label96.Location = New System.Drawing.Point(560, 24)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(216, 16)
        Me.Label96.TabIndex = 9
        Me.Label96.Text = "個々の日付の背景色を設定します。"
        '
        'Button71
        '
        Me.Button71.Location = New System.Drawing.Point(400, 80)
        Me.Button71.Name = "Button71"
        Me.Button71.Size = New System.Drawing.Size(152, 24)
        Me.Button71.TabIndex = 8
        Me.Button71.Text = "ReSetAllDBColorﾒｿｯﾄﾞ"
        '
        'Button70
        '
        Me.Button70.Location = New System.Drawing.Point(400, 48)
        Me.Button70.Name = "Button70"
        Me.Button70.Size = New System.Drawing.Size(152, 24)
        Me.Button70.TabIndex = 7
        Me.Button70.Text = "ReSetDBColorﾒｿｯﾄﾞ"
        '
        'Button69
        '
        Me.Button69.Location = New System.Drawing.Point(400, 16)
        Me.Button69.Name = "Button69"
        Me.Button69.Size = New System.Drawing.Size(152, 24)
        Me.Button69.TabIndex = 6
        Me.Button69.Text = "SetDBColorﾒｿｯﾄﾞ"
        '
        'Label95
        '
        Me.Label95.Location = New System.Drawing.Point(168, 88)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(216, 24)
        Me.Label95.TabIndex = 5
        Me.Label95.Text = "全ての日付の前景色を設定前の状態に戻します。"
        '
        'Label94
        '
        Me.Label94.Location = New System.Drawing.Point(168, 56)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(224, 24)
        Me.Label94.TabIndex = 4
        Me.Label94.Text = "個々の日付の前景色を設定前の状態に戻します。"
        '
        'Label93
        '
        Me.Label93.Location = New System.Drawing.Point(168, 24)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(216, 16)
        Me.Label93.TabIndex = 3
        Me.Label93.Text = "個々の日付の前景色を設定します。"
        '
        'Button68
        '
        Me.Button68.Location = New System.Drawing.Point(16, 80)
        Me.Button68.Name = "Button68"
        Me.Button68.Size = New System.Drawing.Size(144, 24)
        Me.Button68.TabIndex = 2
        Me.Button68.Text = "ReSetAllDFColorﾒｿｯﾄﾞ"
        '
        'Button67
        '
        Me.Button67.Location = New System.Drawing.Point(16, 48)
        Me.Button67.Name = "Button67"
        Me.Button67.Size = New System.Drawing.Size(144, 24)
        Me.Button67.TabIndex = 1
        Me.Button67.Text = "ReSetDFColorﾒｿｯﾄﾞ"
        '
        'Button66
        '
        Me.Button66.Location = New System.Drawing.Point(16, 16)
        Me.Button66.Name = "Button66"
        Me.Button66.Size = New System.Drawing.Size(144, 24)
        Me.Button66.TabIndex = 0
        Me.Button66.Text = "SetDFColorﾒｿｯﾄﾞ"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(280, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(184, 16)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "【　結果表示ﾘｽﾄ　】"
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(808, 606)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.AxTaskCal1)
        Me.Controls.Add(Me.lstResult)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TaskCal v2.1.2 Sample"
        CType(Me.AxTaskCal1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.Tab01.ResumeLayout(False)
        Me.Tab02.ResumeLayout(False)
        Me.Tab03.ResumeLayout(False)
        Me.Tab04.ResumeLayout(False)
        Me.Tab05.ResumeLayout(False)
        Me.Tab06.ResumeLayout(False)
        Me.Tab07.ResumeLayout(False)
        Me.Tab08.ResumeLayout(False)
        Me.Tab09.ResumeLayout(False)
        Me.Tab10.ResumeLayout(False)
        Me.Tab11.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
