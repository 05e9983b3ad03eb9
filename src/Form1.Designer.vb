Partial Class Form1
    Inherits System.Windows.Forms.Form

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Lship1 As System.Windows.Forms.Label
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents Lship2 As System.Windows.Forms.Label
    Friend WithEvents Lship3 As System.Windows.Forms.Label
    Friend WithEvents Lship4 As System.Windows.Forms.Label
    Friend WithEvents Lship5 As System.Windows.Forms.Label
    Friend WithEvents Lship6 As System.Windows.Forms.Label
    Friend WithEvents Lship7 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Laship7 As System.Windows.Forms.Label
    Friend WithEvents Laship6 As System.Windows.Forms.Label
    Friend WithEvents Laship5 As System.Windows.Forms.Label
    Friend WithEvents Laship4 As System.Windows.Forms.Label
    Friend WithEvents Laship3 As System.Windows.Forms.Label
    Friend WithEvents Laship2 As System.Windows.Forms.Label
    Friend WithEvents Laship1 As System.Windows.Forms.Label
    Friend WithEvents Laship8 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents nMoon3 As System.Windows.Forms.Label
    Friend WithEvents p10 As System.Windows.Forms.TextBox
    Friend WithEvents c10 As System.Windows.Forms.TextBox
    Friend WithEvents s10 As System.Windows.Forms.Button
    Friend WithEvents r10 As System.Windows.Forms.Button
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents p9 As System.Windows.Forms.TextBox
    Friend WithEvents c9 As System.Windows.Forms.TextBox
    Friend WithEvents s9 As System.Windows.Forms.Button
    Friend WithEvents r9 As System.Windows.Forms.Button
    Friend WithEvents p8 As System.Windows.Forms.TextBox
    Friend WithEvents c8 As System.Windows.Forms.TextBox
    Friend WithEvents s8 As System.Windows.Forms.Button
    Friend WithEvents r8 As System.Windows.Forms.Button
    Friend WithEvents p7 As System.Windows.Forms.TextBox
    Friend WithEvents c7 As System.Windows.Forms.TextBox
    Friend WithEvents s7 As System.Windows.Forms.Button
    Friend WithEvents r7 As System.Windows.Forms.Button
    Friend WithEvents r1 As System.Windows.Forms.Button
    Friend WithEvents r2 As System.Windows.Forms.Button
    Friend WithEvents r3 As System.Windows.Forms.Button
    Friend WithEvents r4 As System.Windows.Forms.Button
    Friend WithEvents r5 As System.Windows.Forms.Button
    Friend WithEvents r6 As System.Windows.Forms.Button
    Friend WithEvents s6 As System.Windows.Forms.Button
    Friend WithEvents s5 As System.Windows.Forms.Button
    Friend WithEvents s4 As System.Windows.Forms.Button
    Friend WithEvents s3 As System.Windows.Forms.Button
    Friend WithEvents s2 As System.Windows.Forms.Button
    Friend WithEvents s1 As System.Windows.Forms.Button
    Friend WithEvents c1 As System.Windows.Forms.TextBox
    Friend WithEvents c2 As System.Windows.Forms.TextBox
    Friend WithEvents c3 As System.Windows.Forms.TextBox
    Friend WithEvents c4 As System.Windows.Forms.TextBox
    Friend WithEvents c5 As System.Windows.Forms.TextBox
    Friend WithEvents c6 As System.Windows.Forms.TextBox
    Friend WithEvents p6 As System.Windows.Forms.TextBox
    Friend WithEvents p5 As System.Windows.Forms.TextBox
    Friend WithEvents p4 As System.Windows.Forms.TextBox
    Friend WithEvents p3 As System.Windows.Forms.TextBox
    Friend WithEvents p2 As System.Windows.Forms.TextBox
    Friend WithEvents p1 As System.Windows.Forms.TextBox
    Friend WithEvents nMoon2 As System.Windows.Forms.Label
    Friend WithEvents nMoon1 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents fMoon1 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents fMoon3 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents fMoon2 As System.Windows.Forms.Label

    '            メモ : 以下のプロシージャは Windows フォーム デザイナで必要です。
    '            Windows フォーム デザイナを使用して変更できます。  
    '            コード エディタを使って変更しないでください。
    Private Sub InitializeComponent()
        Me.MainMenu1 = New System.Windows.Forms.MainMenu()
        Me.Timer1 = New System.Windows.Forms.Timer()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Lship7 = New System.Windows.Forms.Label()
        Me.Lship6 = New System.Windows.Forms.Label()
        Me.Lship5 = New System.Windows.Forms.Label()
        Me.Lship4 = New System.Windows.Forms.Label()
        Me.Lship3 = New System.Windows.Forms.Label()
        Me.Lship2 = New System.Windows.Forms.Label()
        Me.Lship1 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Laship8 = New System.Windows.Forms.Label()
        Me.Laship7 = New System.Windows.Forms.Label()
        Me.Laship6 = New System.Windows.Forms.Label()
        Me.Laship5 = New System.Windows.Forms.Label()
        Me.Laship4 = New System.Windows.Forms.Label()
        Me.Laship3 = New System.Windows.Forms.Label()
        Me.Laship2 = New System.Windows.Forms.Label()
        Me.Laship1 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.r10 = New System.Windows.Forms.Button()
        Me.s10 = New System.Windows.Forms.Button()
        Me.c10 = New System.Windows.Forms.TextBox()
        Me.p10 = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.r9 = New System.Windows.Forms.Button()
        Me.s9 = New System.Windows.Forms.Button()
        Me.c9 = New System.Windows.Forms.TextBox()
        Me.p9 = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.r8 = New System.Windows.Forms.Button()
        Me.s8 = New System.Windows.Forms.Button()
        Me.c8 = New System.Windows.Forms.TextBox()
        Me.p8 = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.r7 = New System.Windows.Forms.Button()
        Me.s7 = New System.Windows.Forms.Button()
        Me.c7 = New System.Windows.Forms.TextBox()
        Me.p7 = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.r6 = New System.Windows.Forms.Button()
        Me.r5 = New System.Windows.Forms.Button()
        Me.r4 = New System.Windows.Forms.Button()
        Me.r3 = New System.Windows.Forms.Button()
        Me.r2 = New System.Windows.Forms.Button()
        Me.r1 = New System.Windows.Forms.Button()
        Me.s6 = New System.Windows.Forms.Button()
        Me.s5 = New System.Windows.Forms.Button()
        Me.s4 = New System.Windows.Forms.Button()
        Me.s3 = New System.Windows.Forms.Button()
        Me.s2 = New System.Windows.Forms.Button()
        Me.s1 = New System.Windows.Forms.Button()
        Me.c6 = New System.Windows.Forms.TextBox()
        Me.c5 = New System.Windows.Forms.TextBox()
        Me.c4 = New System.Windows.Forms.TextBox()
        Me.c3 = New System.Windows.Forms.TextBox()
        Me.c2 = New System.Windows.Forms.TextBox()
        Me.c1 = New System.Windows.Forms.TextBox()
        Me.p6 = New System.Windows.Forms.TextBox()
        Me.p5 = New System.Windows.Forms.TextBox()
        Me.p4 = New System.Windows.Forms.TextBox()
        Me.p3 = New System.Windows.Forms.TextBox()
        Me.p2 = New System.Windows.Forms.TextBox()
        Me.p1 = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.nMoon3 = New System.Windows.Forms.Label()
        Me.nMoon2 = New System.Windows.Forms.Label()
        Me.nMoon1 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.fMoon3 = New System.Windows.Forms.Label()
        Me.fMoon2 = New System.Windows.Forms.Label()
        Me.fMoon1 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 300
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(0, 208)
        Me.Panel1.Size = New System.Drawing.Size(264, 64)
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(4, 40)
        Me.Label8.Size = New System.Drawing.Size(56, 16)
        Me.Label8.Text = "ヴァナ月齢"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(68, 40)
        Me.Label7.Size = New System.Drawing.Size(96, 16)
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(4, 24)
        Me.Label6.Size = New System.Drawing.Size(56, 16)
        Me.Label6.Text = "ヴァナ時間"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(4, 8)
        Me.Label5.Size = New System.Drawing.Size(56, 16)
        Me.Label5.Text = "地球時間"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular)
        Me.Label4.Location = New System.Drawing.Point(172, 24)
        Me.Label4.Size = New System.Drawing.Size(88, 16)
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular)
        Me.Label3.Location = New System.Drawing.Point(60, 24)
        Me.Label3.Size = New System.Drawing.Size(104, 16)
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular)
        Me.Label2.Location = New System.Drawing.Point(172, 8)
        Me.Label2.Size = New System.Drawing.Size(88, 16)
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular)
        Me.Label1.Location = New System.Drawing.Point(60, 8)
        Me.Label1.Size = New System.Drawing.Size(104, 16)
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(266, 200)
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Lship7)
        Me.TabPage1.Controls.Add(Me.Lship6)
        Me.TabPage1.Controls.Add(Me.Lship5)
        Me.TabPage1.Controls.Add(Me.Lship4)
        Me.TabPage1.Controls.Add(Me.Lship3)
        Me.TabPage1.Controls.Add(Me.Lship2)
        Me.TabPage1.Controls.Add(Me.Lship1)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Location = New System.Drawing.Point(4, 4)
        Me.TabPage1.Size = New System.Drawing.Size(258, 175)
        Me.TabPage1.Text = "Ship"
        '
        'Lship7
        '
        Me.Lship7.Location = New System.Drawing.Point(24, 128)
        Me.Lship7.Size = New System.Drawing.Size(160, 16)
        '
        'Lship6
        '
        Me.Lship6.Location = New System.Drawing.Point(24, 112)
        Me.Lship6.Size = New System.Drawing.Size(160, 16)
        '
        'Lship5
        '
        Me.Lship5.Location = New System.Drawing.Point(24, 96)
        Me.Lship5.Size = New System.Drawing.Size(160, 16)
        '
        'Lship4
        '
        Me.Lship4.Location = New System.Drawing.Point(24, 80)
        Me.Lship4.Size = New System.Drawing.Size(160, 16)
        '
        'Lship3
        '
        Me.Lship3.Location = New System.Drawing.Point(24, 64)
        Me.Lship3.Size = New System.Drawing.Size(160, 16)
        '
        'Lship2
        '
        Me.Lship2.Location = New System.Drawing.Point(24, 48)
        Me.Lship2.Size = New System.Drawing.Size(160, 16)
        '
        'Lship1
        '
        Me.Lship1.Location = New System.Drawing.Point(24, 32)
        Me.Lship1.Size = New System.Drawing.Size(160, 16)
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(8, 8)
        Me.Label9.Size = New System.Drawing.Size(184, 16)
        Me.Label9.Text = "汽船航路　出港時間（地球時間）"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Label15)
        Me.TabPage4.Controls.Add(Me.Label16)
        Me.TabPage4.Controls.Add(Me.Label17)
        Me.TabPage4.Controls.Add(Me.Label18)
        Me.TabPage4.Controls.Add(Me.Label14)
        Me.TabPage4.Controls.Add(Me.Label13)
        Me.TabPage4.Controls.Add(Me.Label12)
        Me.TabPage4.Controls.Add(Me.Label11)
        Me.TabPage4.Controls.Add(Me.Laship8)
        Me.TabPage4.Controls.Add(Me.Laship7)
        Me.TabPage4.Controls.Add(Me.Laship6)
        Me.TabPage4.Controls.Add(Me.Laship5)
        Me.TabPage4.Controls.Add(Me.Laship4)
        Me.TabPage4.Controls.Add(Me.Laship3)
        Me.TabPage4.Controls.Add(Me.Laship2)
        Me.TabPage4.Controls.Add(Me.Laship1)
        Me.TabPage4.Controls.Add(Me.Label10)
        Me.TabPage4.Location = New System.Drawing.Point(4, 4)
        Me.TabPage4.Size = New System.Drawing.Size(258, 175)
        Me.TabPage4.Text = "AirShip"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(16, 152)
        Me.Label15.Size = New System.Drawing.Size(48, 16)
        Me.Label15.Text = "カザム発"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(16, 136)
        Me.Label16.Size = New System.Drawing.Size(48, 16)
        Me.Label16.Text = "ウィン発"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(16, 120)
        Me.Label17.Size = New System.Drawing.Size(48, 16)
        Me.Label17.Text = "バス発"
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(16, 104)
        Me.Label18.Size = New System.Drawing.Size(48, 16)
        Me.Label18.Text = "サンド発"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(16, 80)
        Me.Label14.Size = New System.Drawing.Size(48, 16)
        Me.Label14.Text = "カザム行"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(16, 64)
        Me.Label13.Size = New System.Drawing.Size(48, 16)
        Me.Label13.Text = "ウィン行"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(16, 48)
        Me.Label12.Size = New System.Drawing.Size(48, 16)
        Me.Label12.Text = "バス行"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(16, 32)
        Me.Label11.Size = New System.Drawing.Size(48, 16)
        Me.Label11.Text = "サンド行"
        '
        'Laship8
        '
        Me.Laship8.Location = New System.Drawing.Point(80, 152)
        Me.Laship8.Size = New System.Drawing.Size(160, 16)
        '
        'Laship7
        '
        Me.Laship7.Location = New System.Drawing.Point(80, 136)
        Me.Laship7.Size = New System.Drawing.Size(160, 16)
        '
        'Laship6
        '
        Me.Laship6.Location = New System.Drawing.Point(80, 120)
        Me.Laship6.Size = New System.Drawing.Size(160, 16)
        '
        'Laship5
        '
        Me.Laship5.Location = New System.Drawing.Point(80, 104)
        Me.Laship5.Size = New System.Drawing.Size(160, 16)
        '
        'Laship4
        '
        Me.Laship4.Location = New System.Drawing.Point(80, 80)
        Me.Laship4.Size = New System.Drawing.Size(160, 16)
        '
        'Laship3
        '
        Me.Laship3.Location = New System.Drawing.Point(80, 64)
        Me.Laship3.Size = New System.Drawing.Size(160, 16)
        '
        'Laship2
        '
        Me.Laship2.Location = New System.Drawing.Point(80, 48)
        Me.Laship2.Size = New System.Drawing.Size(160, 16)
        '
        'Laship1
        '
        Me.Laship1.Location = New System.Drawing.Point(80, 32)
        Me.Laship1.Size = New System.Drawing.Size(160, 16)
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(8, 8)
        Me.Label10.Size = New System.Drawing.Size(176, 16)
        Me.Label10.Text = "飛空挺　出発時間（地球時間）"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label32)
        Me.TabPage2.Controls.Add(Me.r10)
        Me.TabPage2.Controls.Add(Me.s10)
        Me.TabPage2.Controls.Add(Me.c10)
        Me.TabPage2.Controls.Add(Me.p10)
        Me.TabPage2.Controls.Add(Me.Label31)
        Me.TabPage2.Controls.Add(Me.r9)
        Me.TabPage2.Controls.Add(Me.s9)
        Me.TabPage2.Controls.Add(Me.c9)
        Me.TabPage2.Controls.Add(Me.p9)
        Me.TabPage2.Controls.Add(Me.Label30)
        Me.TabPage2.Controls.Add(Me.r8)
        Me.TabPage2.Controls.Add(Me.s8)
        Me.TabPage2.Controls.Add(Me.c8)
        Me.TabPage2.Controls.Add(Me.p8)
        Me.TabPage2.Controls.Add(Me.Label29)
        Me.TabPage2.Controls.Add(Me.r7)
        Me.TabPage2.Controls.Add(Me.s7)
        Me.TabPage2.Controls.Add(Me.c7)
        Me.TabPage2.Controls.Add(Me.p7)
        Me.TabPage2.Controls.Add(Me.Label28)
        Me.TabPage2.Controls.Add(Me.r6)
        Me.TabPage2.Controls.Add(Me.r5)
        Me.TabPage2.Controls.Add(Me.r4)
        Me.TabPage2.Controls.Add(Me.r3)
        Me.TabPage2.Controls.Add(Me.r2)
        Me.TabPage2.Controls.Add(Me.r1)
        Me.TabPage2.Controls.Add(Me.s6)
        Me.TabPage2.Controls.Add(Me.s5)
        Me.TabPage2.Controls.Add(Me.s4)
        Me.TabPage2.Controls.Add(Me.s3)
        Me.TabPage2.Controls.Add(Me.s2)
        Me.TabPage2.Controls.Add(Me.s1)
        Me.TabPage2.Controls.Add(Me.c6)
        Me.TabPage2.Controls.Add(Me.c5)
        Me.TabPage2.Controls.Add(Me.c4)
        Me.TabPage2.Controls.Add(Me.c3)
        Me.TabPage2.Controls.Add(Me.c2)
        Me.TabPage2.Controls.Add(Me.c1)
        Me.TabPage2.Controls.Add(Me.p6)
        Me.TabPage2.Controls.Add(Me.p5)
        Me.TabPage2.Controls.Add(Me.p4)
        Me.TabPage2.Controls.Add(Me.p3)
        Me.TabPage2.Controls.Add(Me.p2)
        Me.TabPage2.Controls.Add(Me.p1)
        Me.TabPage2.Controls.Add(Me.Label27)
        Me.TabPage2.Controls.Add(Me.Label25)
        Me.TabPage2.Controls.Add(Me.Label24)
        Me.TabPage2.Controls.Add(Me.Label23)
        Me.TabPage2.Controls.Add(Me.Label22)
        Me.TabPage2.Controls.Add(Me.Label21)
        Me.TabPage2.Controls.Add(Me.Label20)
        Me.TabPage2.Location = New System.Drawing.Point(4, 4)
        Me.TabPage2.Size = New System.Drawing.Size(258, 175)
        Me.TabPage2.Text = "Timer"
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(128, 136)
        Me.Label32.Size = New System.Drawing.Size(88, 16)
        Me.Label32.Text = "リフレリキャスト"
        '
        'r10
        '
        Me.r10.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular)
        Me.r10.Location = New System.Drawing.Point(224, 152)
        Me.r10.Size = New System.Drawing.Size(16, 20)
        Me.r10.Text = "C"
        Me.r10.Visible = False
        '
        's10
        '
        Me.s10.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular)
        Me.s10.Location = New System.Drawing.Point(200, 152)
        Me.s10.Size = New System.Drawing.Size(16, 20)
        Me.s10.Text = "S"
        Me.s10.Visible = False
        '
        'c10
        '
        Me.c10.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular)
        Me.c10.Location = New System.Drawing.Point(160, 152)
        Me.c10.Size = New System.Drawing.Size(32, 18)
        Me.c10.Text = " 0"
        '
        'p10
        '
        Me.p10.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular)
        Me.p10.Location = New System.Drawing.Point(128, 152)
        Me.p10.Size = New System.Drawing.Size(32, 18)
        Me.p10.Text = "18"
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(128, 96)
        Me.Label31.Size = New System.Drawing.Size(56, 16)
        Me.Label31.Text = "ヘイスト"
        '
        'r9
        '
        Me.r9.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular)
        Me.r9.Location = New System.Drawing.Point(224, 112)
        Me.r9.Size = New System.Drawing.Size(16, 20)
        Me.r9.Text = "C"
        '
        's9
        '
        Me.s9.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular)
        Me.s9.Location = New System.Drawing.Point(200, 112)
        Me.s9.Size = New System.Drawing.Size(16, 20)
        Me.s9.Text = "S"
        '
        'c9
        '
        Me.c9.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular)
        Me.c9.Location = New System.Drawing.Point(160, 112)
        Me.c9.Size = New System.Drawing.Size(32, 18)
        Me.c9.Text = " 0"
        '
        'p9
        '
        Me.p9.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular)
        Me.p9.Location = New System.Drawing.Point(128, 112)
        Me.p9.Size = New System.Drawing.Size(32, 18)
        Me.p9.Text = "180"
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(128, 56)
        Me.Label30.Size = New System.Drawing.Size(56, 16)
        Me.Label30.Text = "プロテス"
        '
        'r8
        '
        Me.r8.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular)
        Me.r8.Location = New System.Drawing.Point(224, 72)
        Me.r8.Size = New System.Drawing.Size(16, 20)
        Me.r8.Text = "C"
        '
        's8
        '
        Me.s8.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular)
        Me.s8.Location = New System.Drawing.Point(200, 72)
        Me.s8.Size = New System.Drawing.Size(16, 20)
        Me.s8.Text = "S"
        '
        'c8
        '
        Me.c8.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular)
        Me.c8.Location = New System.Drawing.Point(160, 72)
        Me.c8.Size = New System.Drawing.Size(32, 18)
        Me.c8.Text = " 0"
        '
        'p8
        '
        Me.p8.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular)
        Me.p8.Location = New System.Drawing.Point(128, 72)
        Me.p8.Size = New System.Drawing.Size(32, 18)
        Me.p8.Text = "1800"
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(128, 16)
        Me.Label29.Size = New System.Drawing.Size(56, 16)
        Me.Label29.Text = "コンバート"
        '
        'r7
        '
        Me.r7.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular)
        Me.r7.Location = New System.Drawing.Point(224, 32)
        Me.r7.Size = New System.Drawing.Size(16, 20)
        Me.r7.Text = "C"
        '
        's7
        '
        Me.s7.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular)
        Me.s7.Location = New System.Drawing.Point(200, 32)
        Me.s7.Size = New System.Drawing.Size(16, 20)
        Me.s7.Text = "S"
        '
        'c7
        '
        Me.c7.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular)
        Me.c7.Location = New System.Drawing.Point(160, 32)
        Me.c7.Size = New System.Drawing.Size(32, 18)
        Me.c7.Text = " 0"
        '
        'p7
        '
        Me.p7.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular)
        Me.p7.Location = New System.Drawing.Point(128, 32)
        Me.p7.Size = New System.Drawing.Size(32, 18)
        Me.p7.Text = "600"
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(0, 16)
        Me.Label28.Size = New System.Drawing.Size(56, 16)
        Me.Label28.Text = "リフレシュ"
        '
        'r6
        '
        Me.r6.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular)
        Me.r6.Location = New System.Drawing.Point(104, 152)
        Me.r6.Size = New System.Drawing.Size(16, 20)
        Me.r6.Text = "C"
        '
        'r5
        '
        Me.r5.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular)
        Me.r5.Location = New System.Drawing.Point(104, 128)
        Me.r5.Size = New System.Drawing.Size(16, 20)
        Me.r5.Text = "C"
        '
        'r4
        '
        Me.r4.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular)
        Me.r4.Location = New System.Drawing.Point(104, 104)
        Me.r4.Size = New System.Drawing.Size(16, 20)
        Me.r4.Text = "C"
        '
        'r3
        '
        Me.r3.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular)
        Me.r3.Location = New System.Drawing.Point(104, 80)
        Me.r3.Size = New System.Drawing.Size(16, 20)
        Me.r3.Text = "C"
        '
        'r2
        '
        Me.r2.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular)
        Me.r2.Location = New System.Drawing.Point(104, 56)
        Me.r2.Size = New System.Drawing.Size(16, 20)
        Me.r2.Text = "C"
        '
        'r1
        '
        Me.r1.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular)
        Me.r1.Location = New System.Drawing.Point(104, 32)
        Me.r1.Size = New System.Drawing.Size(16, 20)
        Me.r1.Text = "C"
        '
        's6
        '
        Me.s6.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular)
        Me.s6.Location = New System.Drawing.Point(80, 152)
        Me.s6.Size = New System.Drawing.Size(16, 20)
        Me.s6.Text = "S"
        '
        's5
        '
        Me.s5.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular)
        Me.s5.Location = New System.Drawing.Point(80, 128)
        Me.s5.Size = New System.Drawing.Size(16, 20)
        Me.s5.Text = "S"
        '
        's4
        '
        Me.s4.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular)
        Me.s4.Location = New System.Drawing.Point(80, 104)
        Me.s4.Size = New System.Drawing.Size(16, 20)
        Me.s4.Text = "S"
        '
        's3
        '
        Me.s3.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular)
        Me.s3.Location = New System.Drawing.Point(80, 80)
        Me.s3.Size = New System.Drawing.Size(16, 20)
        Me.s3.Text = "S"
        '
        's2
        '
        Me.s2.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular)
        Me.s2.Location = New System.Drawing.Point(80, 56)
        Me.s2.Size = New System.Drawing.Size(16, 20)
        Me.s2.Text = "S"
        '
        's1
        '
        Me.s1.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular)
        Me.s1.Location = New System.Drawing.Point(80, 32)
        Me.s1.Size = New System.Drawing.Size(16, 20)
        Me.s1.Text = "S"
        '
        'c6
        '
        Me.c6.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular)
        Me.c6.Location = New System.Drawing.Point(48, 152)
        Me.c6.Size = New System.Drawing.Size(24, 18)
        Me.c6.Text = " 0"
        '
        'c5
        '
        Me.c5.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular)
        Me.c5.Location = New System.Drawing.Point(48, 128)
        Me.c5.Size = New System.Drawing.Size(24, 18)
        Me.c5.Text = " 0"
        '
        'c4
        '
        Me.c4.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular)
        Me.c4.Location = New System.Drawing.Point(48, 104)
        Me.c4.Size = New System.Drawing.Size(24, 18)
        Me.c4.Text = " 0"
        '
        'c3
        '
        Me.c3.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular)
        Me.c3.Location = New System.Drawing.Point(48, 80)
        Me.c3.Size = New System.Drawing.Size(24, 18)
        Me.c3.Text = " 0"
        '
        'c2
        '
        Me.c2.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular)
        Me.c2.Location = New System.Drawing.Point(48, 56)
        Me.c2.Size = New System.Drawing.Size(24, 18)
        Me.c2.Text = " 0"
        '
        'c1
        '
        Me.c1.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular)
        Me.c1.Location = New System.Drawing.Point(48, 32)
        Me.c1.Size = New System.Drawing.Size(24, 18)
        Me.c1.Text = " 0"
        '
        'p6
        '
        Me.p6.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular)
        Me.p6.Location = New System.Drawing.Point(16, 152)
        Me.p6.Size = New System.Drawing.Size(24, 18)
        Me.p6.Text = " 150"
        '
        'p5
        '
        Me.p5.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular)
        Me.p5.Location = New System.Drawing.Point(16, 128)
        Me.p5.Size = New System.Drawing.Size(24, 18)
        Me.p5.Text = " 150"
        '
        'p4
        '
        Me.p4.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular)
        Me.p4.Location = New System.Drawing.Point(16, 104)
        Me.p4.Size = New System.Drawing.Size(24, 18)
        Me.p4.Text = " 150"
        '
        'p3
        '
        Me.p3.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular)
        Me.p3.Location = New System.Drawing.Point(16, 80)
        Me.p3.Size = New System.Drawing.Size(24, 18)
        Me.p3.Text = " 150"
        '
        'p2
        '
        Me.p2.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular)
        Me.p2.Location = New System.Drawing.Point(16, 56)
        Me.p2.Size = New System.Drawing.Size(24, 18)
        Me.p2.Text = " 150"
        '
        'p1
        '
        Me.p1.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular)
        Me.p1.Location = New System.Drawing.Point(16, 32)
        Me.p1.Size = New System.Drawing.Size(24, 18)
        Me.p1.Text = " 150"
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(0, 152)
        Me.Label27.Size = New System.Drawing.Size(16, 16)
        Me.Label27.Text = "6"
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(0, 128)
        Me.Label25.Size = New System.Drawing.Size(16, 16)
        Me.Label25.Text = "5"
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(0, 104)
        Me.Label24.Size = New System.Drawing.Size(16, 16)
        Me.Label24.Text = "4"
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(0, 80)
        Me.Label23.Size = New System.Drawing.Size(16, 16)
        Me.Label23.Text = "3"
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(0, 56)
        Me.Label22.Size = New System.Drawing.Size(16, 16)
        Me.Label22.Text = "2"
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(0, 32)
        Me.Label21.Size = New System.Drawing.Size(16, 16)
        Me.Label21.Text = "1"
        '
        'Label20
        '
        Me.Label20.Size = New System.Drawing.Size(72, 16)
        Me.Label20.Text = "RDMタイマー"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.nMoon3)
        Me.TabPage3.Controls.Add(Me.nMoon2)
        Me.TabPage3.Controls.Add(Me.nMoon1)
        Me.TabPage3.Controls.Add(Me.Label26)
        Me.TabPage3.Controls.Add(Me.fMoon3)
        Me.TabPage3.Controls.Add(Me.fMoon2)
        Me.TabPage3.Controls.Add(Me.fMoon1)
        Me.TabPage3.Controls.Add(Me.Label19)
        Me.TabPage3.Location = New System.Drawing.Point(4, 4)
        Me.TabPage3.Size = New System.Drawing.Size(258, 175)
        Me.TabPage3.Text = "Moon"
        '
        'nMoon3
        '
        Me.nMoon3.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular)
        Me.nMoon3.Location = New System.Drawing.Point(8, 128)
        Me.nMoon3.Size = New System.Drawing.Size(240, 16)
        '
        'nMoon2
        '
        Me.nMoon2.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular)
        Me.nMoon2.Location = New System.Drawing.Point(8, 112)
        Me.nMoon2.Size = New System.Drawing.Size(240, 16)
        '
        'nMoon1
        '
        Me.nMoon1.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular)
        Me.nMoon1.Location = New System.Drawing.Point(8, 96)
        Me.nMoon1.Size = New System.Drawing.Size(240, 16)
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(0, 80)
        Me.Label26.Size = New System.Drawing.Size(100, 16)
        Me.Label26.Text = "新月（地球時間）"
        '
        'fMoon3
        '
        Me.fMoon3.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular)
        Me.fMoon3.Location = New System.Drawing.Point(8, 56)
        Me.fMoon3.Size = New System.Drawing.Size(240, 16)
        '
        'fMoon2
        '
        Me.fMoon2.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular)
        Me.fMoon2.Location = New System.Drawing.Point(8, 40)
        Me.fMoon2.Size = New System.Drawing.Size(240, 16)
        '
        'fMoon1
        '
        Me.fMoon1.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular)
        Me.fMoon1.Location = New System.Drawing.Point(8, 24)
        Me.fMoon1.Size = New System.Drawing.Size(240, 16)
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(0, 8)
        Me.Label19.Size = New System.Drawing.Size(100, 16)
        Me.Label19.Text = "満月（地球時間）"
        '
        'Form1
        '
        Me.ClientSize = New System.Drawing.Size(266, 279)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Panel1)
        Me.Menu = Me.MainMenu1
        Me.Text = "VanaClock for PocketPC"

    End Sub

End Class
