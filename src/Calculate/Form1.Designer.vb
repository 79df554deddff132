Namespace Calculate
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Требуется переменная конструктора.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents A1 As System.Windows.Forms.TextBox
    Friend WithEvents A2 As System.Windows.Forms.TextBox
    Friend WithEvents A3 As System.Windows.Forms.TextBox
    Friend WithEvents A4 As System.Windows.Forms.TextBox
    Friend WithEvents Title As System.Windows.Forms.Label
    Friend WithEvents Co1 As System.Windows.Forms.TextBox
    Friend WithEvents Di1 As System.Windows.Forms.TextBox
    Friend WithEvents RC1 As System.Windows.Forms.TextBox
    Friend WithEvents Co2 As System.Windows.Forms.TextBox
    Friend WithEvents Di2 As System.Windows.Forms.TextBox
    Friend WithEvents Di3 As System.Windows.Forms.TextBox
    Friend WithEvents Di4 As System.Windows.Forms.TextBox
    Friend WithEvents Di5 As System.Windows.Forms.TextBox
    Friend WithEvents Di6 As System.Windows.Forms.TextBox
    Friend WithEvents Di7 As System.Windows.Forms.TextBox
    Friend WithEvents Di8 As System.Windows.Forms.TextBox
    Friend WithEvents Di9 As System.Windows.Forms.TextBox
    Friend WithEvents Di10 As System.Windows.Forms.TextBox
    Friend WithEvents Di11 As System.Windows.Forms.TextBox
    Friend WithEvents Di12 As System.Windows.Forms.TextBox
    Friend WithEvents B1 As System.Windows.Forms.TextBox
    Friend WithEvents B2 As System.Windows.Forms.TextBox
    Friend WithEvents B3 As System.Windows.Forms.TextBox
    Friend WithEvents B4 As System.Windows.Forms.TextBox
    Friend WithEvents RC2 As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents CoSUM As System.Windows.Forms.TextBox
    Friend WithEvents C1 As System.Windows.Forms.TextBox
    Friend WithEvents C2 As System.Windows.Forms.TextBox
    Friend WithEvents C3 As System.Windows.Forms.TextBox
    Friend WithEvents C4 As System.Windows.Forms.TextBox
    Friend WithEvents Co3 As System.Windows.Forms.TextBox
    Friend WithEvents RC3 As System.Windows.Forms.TextBox
    Friend WithEvents D1 As System.Windows.Forms.TextBox
    Friend WithEvents D2 As System.Windows.Forms.TextBox
    Friend WithEvents D3 As System.Windows.Forms.TextBox
    Friend WithEvents D4 As System.Windows.Forms.TextBox
    Friend WithEvents E1 As System.Windows.Forms.TextBox
    Friend WithEvents E2 As System.Windows.Forms.TextBox
    Friend WithEvents E3 As System.Windows.Forms.TextBox
    Friend WithEvents E4 As System.Windows.Forms.TextBox
    Friend WithEvents F1 As System.Windows.Forms.TextBox
    Friend WithEvents F2 As System.Windows.Forms.TextBox
    Friend WithEvents F3 As System.Windows.Forms.TextBox
    Friend WithEvents F4 As System.Windows.Forms.TextBox
    Friend WithEvents G1 As System.Windows.Forms.TextBox
    Friend WithEvents G2 As System.Windows.Forms.TextBox
    Friend WithEvents G3 As System.Windows.Forms.TextBox
    Friend WithEvents G4 As System.Windows.Forms.TextBox
    Friend WithEvents H1 As System.Windows.Forms.TextBox
    Friend WithEvents H2 As System.Windows.Forms.TextBox
    Friend WithEvents H3 As System.Windows.Forms.TextBox
    Friend WithEvents H4 As System.Windows.Forms.TextBox
    Friend WithEvents I1 As System.Windows.Forms.TextBox
    Friend WithEvents I2 As System.Windows.Forms.TextBox
    Friend WithEvents I3 As System.Windows.Forms.TextBox
    Friend WithEvents I4 As System.Windows.Forms.TextBox
    Friend WithEvents J1 As System.Windows.Forms.TextBox
    Friend WithEvents J2 As System.Windows.Forms.TextBox
    Friend WithEvents J3 As System.Windows.Forms.TextBox
    Friend WithEvents J4 As System.Windows.Forms.TextBox
    Friend WithEvents K1 As System.Windows.Forms.TextBox
    Friend WithEvents K2 As System.Windows.Forms.TextBox
    Friend WithEvents K3 As System.Windows.Forms.TextBox
    Friend WithEvents K4 As System.Windows.Forms.TextBox
    Friend WithEvents L1 As System.Windows.Forms.TextBox
    Friend WithEvents L2 As System.Windows.Forms.TextBox
    Friend WithEvents L3 As System.Windows.Forms.TextBox
    Friend WithEvents L4 As System.Windows.Forms.TextBox
    Friend WithEvents Co4 As System.Windows.Forms.TextBox
    Friend WithEvents Co5 As System.Windows.Forms.TextBox
    Friend WithEvents Co6 As System.Windows.Forms.TextBox
    Friend WithEvents Co7 As System.Windows.Forms.TextBox
    Friend WithEvents Co8 As System.Windows.Forms.TextBox
    Friend WithEvents Co9 As System.Windows.Forms.TextBox
    Friend WithEvents Co10 As System.Windows.Forms.TextBox
    Friend WithEvents Co11 As System.Windows.Forms.TextBox
    Friend WithEvents Co12 As System.Windows.Forms.TextBox
    Friend WithEvents RC4 As System.Windows.Forms.TextBox
    Friend WithEvents RC5 As System.Windows.Forms.TextBox
    Friend WithEvents RC6 As System.Windows.Forms.TextBox
    Friend WithEvents RC7 As System.Windows.Forms.TextBox
    Friend WithEvents RC8 As System.Windows.Forms.TextBox
    Friend WithEvents RC9 As System.Windows.Forms.TextBox
    Friend WithEvents RC10 As System.Windows.Forms.TextBox
    Friend WithEvents RC11 As System.Windows.Forms.TextBox
    Friend WithEvents RC12 As System.Windows.Forms.TextBox
    Friend WithEvents DiSUM As System.Windows.Forms.TextBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Divide As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Pay12 As System.Windows.Forms.TextBox
    Friend WithEvents Pay11 As System.Windows.Forms.TextBox
    Friend WithEvents Pay10 As System.Windows.Forms.TextBox
    Friend WithEvents Pay9 As System.Windows.Forms.TextBox
    Friend WithEvents Pay8 As System.Windows.Forms.TextBox
    Friend WithEvents Pay7 As System.Windows.Forms.TextBox
    Friend WithEvents Pay6 As System.Windows.Forms.TextBox
    Friend WithEvents Pay5 As System.Windows.Forms.TextBox
    Friend WithEvents Pay4 As System.Windows.Forms.TextBox
    Friend WithEvents Pay3 As System.Windows.Forms.TextBox
    Friend WithEvents Pay2 As System.Windows.Forms.TextBox
    Friend WithEvents Pay1 As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Correct1 As System.Windows.Forms.PictureBox
    Friend WithEvents Killed1 As System.Windows.Forms.PictureBox
    Friend WithEvents Killed2 As System.Windows.Forms.PictureBox
    Friend WithEvents Killed3 As System.Windows.Forms.PictureBox
    Friend WithEvents Killed4 As System.Windows.Forms.PictureBox
    Friend WithEvents Killed5 As System.Windows.Forms.PictureBox
    Friend WithEvents Killed6 As System.Windows.Forms.PictureBox
    Friend WithEvents Killed7 As System.Windows.Forms.PictureBox
    Friend WithEvents Killed8 As System.Windows.Forms.PictureBox
    Friend WithEvents Killed9 As System.Windows.Forms.PictureBox
    Friend WithEvents Killed10 As System.Windows.Forms.PictureBox
    Friend WithEvents Killed11 As System.Windows.Forms.PictureBox
    Friend WithEvents Killed12 As System.Windows.Forms.PictureBox
    Friend WithEvents Correct2 As System.Windows.Forms.PictureBox
    Friend WithEvents Correct3 As System.Windows.Forms.PictureBox
    Friend WithEvents Correct4 As System.Windows.Forms.PictureBox
    Friend WithEvents Correct5 As System.Windows.Forms.PictureBox
    Friend WithEvents Correct6 As System.Windows.Forms.PictureBox
    Friend WithEvents Correct7 As System.Windows.Forms.PictureBox
    Friend WithEvents Correct8 As System.Windows.Forms.PictureBox
    Friend WithEvents Correct9 As System.Windows.Forms.PictureBox
    Friend WithEvents Correct10 As PictureBox
    Friend WithEvents Correct11 As PictureBox
    Friend WithEvents Correct12 As PictureBox
    Friend WithEvents Facebook As PictureBox
    Friend WithEvents Github As PictureBox
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Title = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Killed1 = New System.Windows.Forms.PictureBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.A1 = New System.Windows.Forms.TextBox()
        Me.A2 = New System.Windows.Forms.TextBox()
        Me.A3 = New System.Windows.Forms.TextBox()
        Me.A4 = New System.Windows.Forms.TextBox()
        Me.Co1 = New System.Windows.Forms.TextBox()
        Me.Di1 = New System.Windows.Forms.TextBox()
        Me.RC1 = New System.Windows.Forms.TextBox()
        Me.Pay1 = New System.Windows.Forms.TextBox()
        Me.Correct1 = New System.Windows.Forms.PictureBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Killed2 = New System.Windows.Forms.PictureBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.B1 = New System.Windows.Forms.TextBox()
        Me.B2 = New System.Windows.Forms.TextBox()
        Me.B3 = New System.Windows.Forms.TextBox()
        Me.B4 = New System.Windows.Forms.TextBox()
        Me.Co2 = New System.Windows.Forms.TextBox()
        Me.Di2 = New System.Windows.Forms.TextBox()
        Me.RC2 = New System.Windows.Forms.TextBox()
        Me.Pay2 = New System.Windows.Forms.TextBox()
        Me.Correct2 = New System.Windows.Forms.PictureBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Killed3 = New System.Windows.Forms.PictureBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.C1 = New System.Windows.Forms.TextBox()
        Me.C2 = New System.Windows.Forms.TextBox()
        Me.C3 = New System.Windows.Forms.TextBox()
        Me.C4 = New System.Windows.Forms.TextBox()
        Me.Co3 = New System.Windows.Forms.TextBox()
        Me.Di3 = New System.Windows.Forms.TextBox()
        Me.RC3 = New System.Windows.Forms.TextBox()
        Me.Pay3 = New System.Windows.Forms.TextBox()
        Me.Correct3 = New System.Windows.Forms.PictureBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Killed4 = New System.Windows.Forms.PictureBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.D1 = New System.Windows.Forms.TextBox()
        Me.D2 = New System.Windows.Forms.TextBox()
        Me.D3 = New System.Windows.Forms.TextBox()
        Me.D4 = New System.Windows.Forms.TextBox()
        Me.Co4 = New System.Windows.Forms.TextBox()
        Me.Di4 = New System.Windows.Forms.TextBox()
        Me.RC4 = New System.Windows.Forms.TextBox()
        Me.Pay4 = New System.Windows.Forms.TextBox()
        Me.Correct4 = New System.Windows.Forms.PictureBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Killed5 = New System.Windows.Forms.PictureBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.E1 = New System.Windows.Forms.TextBox()
        Me.E2 = New System.Windows.Forms.TextBox()
        Me.E3 = New System.Windows.Forms.TextBox()
        Me.E4 = New System.Windows.Forms.TextBox()
        Me.Co5 = New System.Windows.Forms.TextBox()
        Me.Di5 = New System.Windows.Forms.TextBox()
        Me.RC5 = New System.Windows.Forms.TextBox()
        Me.Pay5 = New System.Windows.Forms.TextBox()
        Me.Correct5 = New System.Windows.Forms.PictureBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Killed6 = New System.Windows.Forms.PictureBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.F1 = New System.Windows.Forms.TextBox()
        Me.F2 = New System.Windows.Forms.TextBox()
        Me.F3 = New System.Windows.Forms.TextBox()
        Me.F4 = New System.Windows.Forms.TextBox()
        Me.Co6 = New System.Windows.Forms.TextBox()
        Me.Di6 = New System.Windows.Forms.TextBox()
        Me.RC6 = New System.Windows.Forms.TextBox()
        Me.Pay6 = New System.Windows.Forms.TextBox()
        Me.Correct6 = New System.Windows.Forms.PictureBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Killed7 = New System.Windows.Forms.PictureBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.G1 = New System.Windows.Forms.TextBox()
        Me.G2 = New System.Windows.Forms.TextBox()
        Me.G3 = New System.Windows.Forms.TextBox()
        Me.G4 = New System.Windows.Forms.TextBox()
        Me.Co7 = New System.Windows.Forms.TextBox()
        Me.Di7 = New System.Windows.Forms.TextBox()
        Me.RC7 = New System.Windows.Forms.TextBox()
        Me.Pay7 = New System.Windows.Forms.TextBox()
        Me.Correct7 = New System.Windows.Forms.PictureBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Killed8 = New System.Windows.Forms.PictureBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.H1 = New System.Windows.Forms.TextBox()
        Me.H2 = New System.Windows.Forms.TextBox()
        Me.H3 = New System.Windows.Forms.TextBox()
        Me.H4 = New System.Windows.Forms.TextBox()
        Me.Co8 = New System.Windows.Forms.TextBox()
        Me.Di8 = New System.Windows.Forms.TextBox()
        Me.RC8 = New System.Windows.Forms.TextBox()
        Me.Pay8 = New System.Windows.Forms.TextBox()
        Me.Correct8 = New System.Windows.Forms.PictureBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Killed9 = New System.Windows.Forms.PictureBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.I1 = New System.Windows.Forms.TextBox()
        Me.I2 = New System.Windows.Forms.TextBox()
        Me.I3 = New System.Windows.Forms.TextBox()
        Me.I4 = New System.Windows.Forms.TextBox()
        Me.Co9 = New System.Windows.Forms.TextBox()
        Me.Di9 = New System.Windows.Forms.TextBox()
        Me.RC9 = New System.Windows.Forms.TextBox()
        Me.Pay9 = New System.Windows.Forms.TextBox()
        Me.Correct9 = New System.Windows.Forms.PictureBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Killed10 = New System.Windows.Forms.PictureBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.J1 = New System.Windows.Forms.TextBox()
        Me.J2 = New System.Windows.Forms.TextBox()
        Me.J3 = New System.Windows.Forms.TextBox()
        Me.J4 = New System.Windows.Forms.TextBox()
        Me.Co10 = New System.Windows.Forms.TextBox()
        Me.Di10 = New System.Windows.Forms.TextBox()
        Me.RC10 = New System.Windows.Forms.TextBox()
        Me.Pay10 = New System.Windows.Forms.TextBox()
        Me.Correct10 = New System.Windows.Forms.PictureBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Killed11 = New System.Windows.Forms.PictureBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.K1 = New System.Windows.Forms.TextBox()
        Me.K2 = New System.Windows.Forms.TextBox()
        Me.K3 = New System.Windows.Forms.TextBox()
        Me.K4 = New System.Windows.Forms.TextBox()
        Me.Co11 = New System.Windows.Forms.TextBox()
        Me.Di11 = New System.Windows.Forms.TextBox()
        Me.RC11 = New System.Windows.Forms.TextBox()
        Me.Pay11 = New System.Windows.Forms.TextBox()
        Me.Correct11 = New System.Windows.Forms.PictureBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Killed12 = New System.Windows.Forms.PictureBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.L1 = New System.Windows.Forms.TextBox()
        Me.L2 = New System.Windows.Forms.TextBox()
        Me.L3 = New System.Windows.Forms.TextBox()
        Me.L4 = New System.Windows.Forms.TextBox()
        Me.Co12 = New System.Windows.Forms.TextBox()
        Me.Di12 = New System.Windows.Forms.TextBox()
        Me.RC12 = New System.Windows.Forms.TextBox()
        Me.Pay12 = New System.Windows.Forms.TextBox()
        Me.Correct12 = New System.Windows.Forms.PictureBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Divide = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.CoSUM = New System.Windows.Forms.TextBox()
        Me.DiSUM = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Facebook = New System.Windows.Forms.PictureBox()
        Me.Github = New System.Windows.Forms.PictureBox()
        Me.SuspendLayout()
        Me.Title.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.My.MySettings.Default, "savetextboxtext", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Title.AutoSize = True
        Me.Title.Location = New System.Drawing.Point(12, 9)
        Me.Title.Text = Global.My.MySettings.Default.savetextboxtext
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(12, 35)
        Me.Label25.Text = "No."
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(60, 35)
        Me.Label1.Text = "Name"
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(165, 35)
        Me.Label2.Text = "1"
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(215, 35)
        Me.Label3.Text = "2"
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(265, 35)
        Me.Label4.Text = "3"
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(315, 35)
        Me.Label5.Text = "4"
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(370, 35)
        Me.Label6.Text = "Total"
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(420, 35)
        Me.Label7.Text = "Share"
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(470, 35)
        Me.Label10.Text = "Others"
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(520, 35)
        Me.Label24.Text = "Pay"
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(565, 35)
        Me.Label23.Text = "Paid"
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 58)
        Me.Label8.Text = "01"
        Me.Killed1.Image = Global.My.Resources.kill
        Me.Killed1.Location = New System.Drawing.Point(35, 55)
        Me.Killed1.Size = New System.Drawing.Size(20, 20)
        Me.Killed1.Visible = False
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.My.MySettings.Default, "textboxsave", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox1.Location = New System.Drawing.Point(60, 55)
        Me.TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.TextBox1.Text = Global.My.MySettings.Default.textboxsave
        Me.A1.Location = New System.Drawing.Point(165, 55)
        Me.A1.Size = New System.Drawing.Size(45, 20)
        Me.A2.Location = New System.Drawing.Point(215, 55)
        Me.A2.Size = New System.Drawing.Size(45, 20)
        Me.A3.Location = New System.Drawing.Point(265, 55)
        Me.A3.Size = New System.Drawing.Size(45, 20)
        Me.A4.Location = New System.Drawing.Point(315, 55)
        Me.A4.Size = New System.Drawing.Size(45, 20)
        Me.Co1.Location = New System.Drawing.Point(370, 55)
        Me.Co1.Size = New System.Drawing.Size(45, 20)
        Me.Di1.Location = New System.Drawing.Point(420, 55)
        Me.Di1.Size = New System.Drawing.Size(45, 20)
        Me.RC1.Location = New System.Drawing.Point(470, 55)
        Me.RC1.Size = New System.Drawing.Size(45, 20)
        Me.Pay1.Location = New System.Drawing.Point(520, 55)
        Me.Pay1.Size = New System.Drawing.Size(45, 20)
        Me.Correct1.Image = Global.My.Resources.incorrect
        Me.Correct1.Location = New System.Drawing.Point(572, 55)
        Me.Correct1.Size = New System.Drawing.Size(20, 20)
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(12, 83)
        Me.Label9.Text = "02"
        Me.Killed2.Image = Global.My.Resources.kill
        Me.Killed2.Location = New System.Drawing.Point(35, 80)
        Me.Killed2.Size = New System.Drawing.Size(20, 20)
        Me.Killed2.Visible = False
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.My.MySettings.Default, "tb2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox2.Location = New System.Drawing.Point(60, 80)
        Me.TextBox2.Size = New System.Drawing.Size(100, 20)
        Me.TextBox2.Text = Global.My.MySettings.Default.tb2
        Me.B1.Location = New System.Drawing.Point(165, 80)
        Me.B1.Size = New System.Drawing.Size(45, 20)
        Me.B2.Location = New System.Drawing.Point(215, 80)
        Me.B2.Size = New System.Drawing.Size(45, 20)
        Me.B3.Location = New System.Drawing.Point(265, 80)
        Me.B3.Size = New System.Drawing.Size(45, 20)
        Me.B4.Location = New System.Drawing.Point(315, 80)
        Me.B4.Size = New System.Drawing.Size(45, 20)
        Me.Co2.Location = New System.Drawing.Point(370, 80)
        Me.Co2.Size = New System.Drawing.Size(45, 20)
        Me.Di2.Location = New System.Drawing.Point(420, 80)
        Me.Di2.Size = New System.Drawing.Size(45, 20)
        Me.RC2.Location = New System.Drawing.Point(470, 80)
        Me.RC2.Size = New System.Drawing.Size(45, 20)
        Me.Pay2.Location = New System.Drawing.Point(520, 80)
        Me.Pay2.Size = New System.Drawing.Size(45, 20)
        Me.Correct2.Image = Global.My.Resources.incorrect
        Me.Correct2.Location = New System.Drawing.Point(572, 80)
        Me.Correct2.Size = New System.Drawing.Size(20, 20)
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(12, 108)
        Me.Label11.Text = "03"
        Me.Killed3.Image = Global.My.Resources.kill
        Me.Killed3.Location = New System.Drawing.Point(35, 105)
        Me.Killed3.Size = New System.Drawing.Size(20, 20)
        Me.Killed3.Visible = False
        Me.TextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.My.MySettings.Default, "tb3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox3.Location = New System.Drawing.Point(60, 105)
        Me.TextBox3.Size = New System.Drawing.Size(100, 20)
        Me.TextBox3.Text = Global.My.MySettings.Default.tb3
        Me.C1.Location = New System.Drawing.Point(165, 105)
        Me.C1.Size = New System.Drawing.Size(45, 20)
        Me.C2.Location = New System.Drawing.Point(215, 105)
        Me.C2.Size = New System.Drawing.Size(45, 20)
        Me.C3.Location = New System.Drawing.Point(265, 105)
        Me.C3.Size = New System.Drawing.Size(45, 20)
        Me.C4.Location = New System.Drawing.Point(315, 105)
        Me.C4.Size = New System.Drawing.Size(45, 20)
        Me.Co3.Location = New System.Drawing.Point(370, 105)
        Me.Co3.Size = New System.Drawing.Size(45, 20)
        Me.Di3.Location = New System.Drawing.Point(420, 105)
        Me.Di3.Size = New System.Drawing.Size(45, 20)
        Me.RC3.Location = New System.Drawing.Point(470, 105)
        Me.RC3.Size = New System.Drawing.Size(45, 20)
        Me.Pay3.Location = New System.Drawing.Point(520, 105)
        Me.Pay3.Size = New System.Drawing.Size(45, 20)
        Me.Correct3.Image = Global.My.Resources.incorrect
        Me.Correct3.Location = New System.Drawing.Point(572, 105)
        Me.Correct3.Size = New System.Drawing.Size(20, 20)
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(12, 133)
        Me.Label12.Text = "04"
        Me.Killed4.Image = Global.My.Resources.kill
        Me.Killed4.Location = New System.Drawing.Point(35, 130)
        Me.Killed4.Size = New System.Drawing.Size(20, 20)
        Me.Killed4.Visible = False
        Me.TextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.My.MySettings.Default, "tb4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox4.Location = New System.Drawing.Point(60, 130)
        Me.TextBox4.Size = New System.Drawing.Size(100, 20)
        Me.TextBox4.Text = Global.My.MySettings.Default.tb4
        Me.D1.Location = New System.Drawing.Point(165, 130)
        Me.D1.Size = New System.Drawing.Size(45, 20)
        Me.D2.Location = New System.Drawing.Point(215, 130)
        Me.D2.Size = New System.Drawing.Size(45, 20)
        Me.D3.Location = New System.Drawing.Point(265, 130)
        Me.D3.Size = New System.Drawing.Size(45, 20)
        Me.D4.Location = New System.Drawing.Point(315, 130)
        Me.D4.Size = New System.Drawing.Size(45, 20)
        Me.Co4.Location = New System.Drawing.Point(370, 130)
        Me.Co4.Size = New System.Drawing.Size(45, 20)
        Me.Di4.Location = New System.Drawing.Point(420, 130)
        Me.Di4.Size = New System.Drawing.Size(45, 20)
        Me.RC4.Location = New System.Drawing.Point(470, 130)
        Me.RC4.Size = New System.Drawing.Size(45, 20)
        Me.Pay4.Location = New System.Drawing.Point(520, 130)
        Me.Pay4.Size = New System.Drawing.Size(45, 20)
        Me.Correct4.Image = Global.My.Resources.incorrect
        Me.Correct4.Location = New System.Drawing.Point(572, 130)
        Me.Correct4.Size = New System.Drawing.Size(20, 20)
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(12, 158)
        Me.Label13.Text = "05"
        Me.Killed5.Image = Global.My.Resources.kill
        Me.Killed5.Location = New System.Drawing.Point(35, 155)
        Me.Killed5.Size = New System.Drawing.Size(20, 20)
        Me.Killed5.Visible = False
        Me.TextBox6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.My.MySettings.Default, "tb5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox6.Location = New System.Drawing.Point(60, 155)
        Me.TextBox6.Size = New System.Drawing.Size(100, 20)
        Me.TextBox6.Text = Global.My.MySettings.Default.tb5
        Me.E1.Location = New System.Drawing.Point(165, 155)
        Me.E1.Size = New System.Drawing.Size(45, 20)
        Me.E2.Location = New System.Drawing.Point(215, 155)
        Me.E2.Size = New System.Drawing.Size(45, 20)
        Me.E3.Location = New System.Drawing.Point(265, 155)
        Me.E3.Size = New System.Drawing.Size(45, 20)
        Me.E4.Location = New System.Drawing.Point(315, 155)
        Me.E4.Size = New System.Drawing.Size(45, 20)
        Me.Co5.Location = New System.Drawing.Point(370, 155)
        Me.Co5.Size = New System.Drawing.Size(45, 20)
        Me.Di5.Location = New System.Drawing.Point(420, 155)
        Me.Di5.Size = New System.Drawing.Size(45, 20)
        Me.RC5.Location = New System.Drawing.Point(470, 155)
        Me.RC5.Size = New System.Drawing.Size(45, 20)
        Me.Pay5.Location = New System.Drawing.Point(520, 155)
        Me.Pay5.Size = New System.Drawing.Size(45, 20)
        Me.Correct5.Image = Global.My.Resources.incorrect
        Me.Correct5.Location = New System.Drawing.Point(572, 155)
        Me.Correct5.Size = New System.Drawing.Size(20, 20)
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(12, 183)
        Me.Label14.Text = "06"
        Me.Killed6.Image = Global.My.Resources.kill
        Me.Killed6.Location = New System.Drawing.Point(35, 180)
        Me.Killed6.Size = New System.Drawing.Size(20, 20)
        Me.Killed6.Visible = False
        Me.TextBox7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.My.MySettings.Default, "tb6", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox7.Location = New System.Drawing.Point(60, 180)
        Me.TextBox7.Size = New System.Drawing.Size(100, 20)
        Me.TextBox7.Text = Global.My.MySettings.Default.tb6
        Me.F1.Location = New System.Drawing.Point(165, 180)
        Me.F1.Size = New System.Drawing.Size(45, 20)
        Me.F2.Location = New System.Drawing.Point(215, 180)
        Me.F2.Size = New System.Drawing.Size(45, 20)
        Me.F3.Location = New System.Drawing.Point(265, 180)
        Me.F3.Size = New System.Drawing.Size(45, 20)
        Me.F4.Location = New System.Drawing.Point(315, 180)
        Me.F4.Size = New System.Drawing.Size(45, 20)
        Me.Co6.Location = New System.Drawing.Point(370, 180)
        Me.Co6.Size = New System.Drawing.Size(45, 20)
        Me.Di6.Location = New System.Drawing.Point(420, 180)
        Me.Di6.Size = New System.Drawing.Size(45, 20)
        Me.RC6.Location = New System.Drawing.Point(470, 180)
        Me.RC6.Size = New System.Drawing.Size(45, 20)
        Me.Pay6.Location = New System.Drawing.Point(520, 180)
        Me.Pay6.Size = New System.Drawing.Size(45, 20)
        Me.Correct6.Image = Global.My.Resources.incorrect
        Me.Correct6.Location = New System.Drawing.Point(572, 180)
        Me.Correct6.Size = New System.Drawing.Size(20, 20)
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(12, 208)
        Me.Label15.Text = "07"
        Me.Killed7.Image = Global.My.Resources.kill
        Me.Killed7.Location = New System.Drawing.Point(35, 205)
        Me.Killed7.Size = New System.Drawing.Size(20, 20)
        Me.Killed7.Visible = False
        Me.TextBox8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.My.MySettings.Default, "tb7", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox8.Location = New System.Drawing.Point(60, 205)
        Me.TextBox8.Size = New System.Drawing.Size(100, 20)
        Me.TextBox8.Text = Global.My.MySettings.Default.tb7
        Me.G1.Location = New System.Drawing.Point(165, 205)
        Me.G1.Size = New System.Drawing.Size(45, 20)
        Me.G2.Location = New System.Drawing.Point(215, 205)
        Me.G2.Size = New System.Drawing.Size(45, 20)
        Me.G3.Location = New System.Drawing.Point(265, 205)
        Me.G3.Size = New System.Drawing.Size(45, 20)
        Me.G4.Location = New System.Drawing.Point(315, 205)
        Me.G4.Size = New System.Drawing.Size(45, 20)
        Me.Co7.Location = New System.Drawing.Point(370, 205)
        Me.Co7.Size = New System.Drawing.Size(45, 20)
        Me.Di7.Location = New System.Drawing.Point(420, 205)
        Me.Di7.Size = New System.Drawing.Size(45, 20)
        Me.RC7.Location = New System.Drawing.Point(470, 205)
        Me.RC7.Size = New System.Drawing.Size(45, 20)
        Me.Pay7.Location = New System.Drawing.Point(520, 205)
        Me.Pay7.Size = New System.Drawing.Size(45, 20)
        Me.Correct7.Image = Global.My.Resources.incorrect
        Me.Correct7.Location = New System.Drawing.Point(572, 205)
        Me.Correct7.Size = New System.Drawing.Size(20, 20)
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(12, 233)
        Me.Label16.Text = "08"
        Me.Killed8.Image = Global.My.Resources.kill
        Me.Killed8.Location = New System.Drawing.Point(35, 230)
        Me.Killed8.Size = New System.Drawing.Size(20, 20)
        Me.Killed8.Visible = False
        Me.TextBox9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.My.MySettings.Default, "tb8", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox9.Location = New System.Drawing.Point(60, 230)
        Me.TextBox9.Size = New System.Drawing.Size(100, 20)
        Me.TextBox9.Text = Global.My.MySettings.Default.tb8
        Me.H1.Location = New System.Drawing.Point(165, 230)
        Me.H1.Size = New System.Drawing.Size(45, 20)
        Me.H2.Location = New System.Drawing.Point(215, 230)
        Me.H2.Size = New System.Drawing.Size(45, 20)
        Me.H3.Location = New System.Drawing.Point(265, 230)
        Me.H3.Size = New System.Drawing.Size(45, 20)
        Me.H4.Location = New System.Drawing.Point(315, 230)
        Me.H4.Size = New System.Drawing.Size(45, 20)
        Me.Co8.Location = New System.Drawing.Point(370, 230)
        Me.Co8.Size = New System.Drawing.Size(45, 20)
        Me.Di8.Location = New System.Drawing.Point(420, 230)
        Me.Di8.Size = New System.Drawing.Size(45, 20)
        Me.RC8.Location = New System.Drawing.Point(470, 230)
        Me.RC8.Size = New System.Drawing.Size(45, 20)
        Me.Pay8.Location = New System.Drawing.Point(520, 230)
        Me.Pay8.Size = New System.Drawing.Size(45, 20)
        Me.Correct8.Image = Global.My.Resources.incorrect
        Me.Correct8.Location = New System.Drawing.Point(572, 230)
        Me.Correct8.Size = New System.Drawing.Size(20, 20)
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(12, 258)
        Me.Label17.Text = "09"
        Me.Killed9.Image = Global.My.Resources.kill
        Me.Killed9.Location = New System.Drawing.Point(35, 255)
        Me.Killed9.Size = New System.Drawing.Size(20, 20)
        Me.Killed9.Visible = False
        Me.TextBox10.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.My.MySettings.Default, "tb9", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox10.Location = New System.Drawing.Point(60, 255)
        Me.TextBox10.Size = New System.Drawing.Size(100, 20)
        Me.TextBox10.Text = Global.My.MySettings.Default.tb9
        Me.I1.Location = New System.Drawing.Point(165, 255)
        Me.I1.Size = New System.Drawing.Size(45, 20)
        Me.I2.Location = New System.Drawing.Point(215, 255)
        Me.I2.Size = New System.Drawing.Size(45, 20)
        Me.I3.Location = New System.Drawing.Point(265, 255)
        Me.I3.Size = New System.Drawing.Size(45, 20)
        Me.I4.Location = New System.Drawing.Point(315, 255)
        Me.I4.Size = New System.Drawing.Size(45, 20)
        Me.Co9.Location = New System.Drawing.Point(370, 255)
        Me.Co9.Size = New System.Drawing.Size(45, 20)
        Me.Di9.Location = New System.Drawing.Point(420, 255)
        Me.Di9.Size = New System.Drawing.Size(45, 20)
        Me.RC9.Location = New System.Drawing.Point(470, 255)
        Me.RC9.Size = New System.Drawing.Size(45, 20)
        Me.Pay9.Location = New System.Drawing.Point(520, 255)
        Me.Pay9.Size = New System.Drawing.Size(45, 20)
        Me.Correct9.Image = Global.My.Resources.incorrect
        Me.Correct9.Location = New System.Drawing.Point(572, 255)
        Me.Correct9.Size = New System.Drawing.Size(20, 20)
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(12, 283)
        Me.Label18.Text = "10"
        Me.Killed10.Image = Global.My.Resources.kill
        Me.Killed10.Location = New System.Drawing.Point(35, 280)
        Me.Killed10.Size = New System.Drawing.Size(20, 20)
        Me.Killed10.Visible = False
        Me.TextBox11.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.My.MySettings.Default, "tb10", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox11.Location = New System.Drawing.Point(60, 280)
        Me.TextBox11.Size = New System.Drawing.Size(100, 20)
        Me.TextBox11.Text = Global.My.MySettings.Default.tb10
        Me.J1.Location = New System.Drawing.Point(165, 280)
        Me.J1.Size = New System.Drawing.Size(45, 20)
        Me.J2.Location = New System.Drawing.Point(215, 280)
        Me.J2.Size = New System.Drawing.Size(45, 20)
        Me.J3.Location = New System.Drawing.Point(265, 280)
        Me.J3.Size = New System.Drawing.Size(45, 20)
        Me.J4.Location = New System.Drawing.Point(315, 280)
        Me.J4.Size = New System.Drawing.Size(45, 20)
        Me.Co10.Location = New System.Drawing.Point(370, 280)
        Me.Co10.Size = New System.Drawing.Size(45, 20)
        Me.Di10.Location = New System.Drawing.Point(420, 280)
        Me.Di10.Size = New System.Drawing.Size(45, 20)
        Me.RC10.Location = New System.Drawing.Point(470, 280)
        Me.RC10.Size = New System.Drawing.Size(45, 20)
        Me.Pay10.Location = New System.Drawing.Point(520, 280)
        Me.Pay10.Size = New System.Drawing.Size(45, 20)
        Me.Correct10.Image = Global.My.Resources.incorrect
        Me.Correct10.Location = New System.Drawing.Point(572, 280)
        Me.Correct10.Size = New System.Drawing.Size(20, 20)
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(12, 308)
        Me.Label19.Text = "11"
        Me.Killed11.Image = Global.My.Resources.kill
        Me.Killed11.Location = New System.Drawing.Point(35, 305)
        Me.Killed11.Size = New System.Drawing.Size(20, 20)
        Me.Killed11.Visible = False
        Me.TextBox12.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.My.MySettings.Default, "tb11", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox12.Location = New System.Drawing.Point(60, 305)
        Me.TextBox12.Size = New System.Drawing.Size(100, 20)
        Me.TextBox12.Text = Global.My.MySettings.Default.tb11
        Me.K1.Location = New System.Drawing.Point(165, 305)
        Me.K1.Size = New System.Drawing.Size(45, 20)
        Me.K2.Location = New System.Drawing.Point(215, 305)
        Me.K2.Size = New System.Drawing.Size(45, 20)
        Me.K3.Location = New System.Drawing.Point(265, 305)
        Me.K3.Size = New System.Drawing.Size(45, 20)
        Me.K4.Location = New System.Drawing.Point(315, 305)
        Me.K4.Size = New System.Drawing.Size(45, 20)
        Me.Co11.Location = New System.Drawing.Point(370, 305)
        Me.Co11.Size = New System.Drawing.Size(45, 20)
        Me.Di11.Location = New System.Drawing.Point(420, 305)
        Me.Di11.Size = New System.Drawing.Size(45, 20)
        Me.RC11.Location = New System.Drawing.Point(470, 305)
        Me.RC11.Size = New System.Drawing.Size(45, 20)
        Me.Pay11.Location = New System.Drawing.Point(520, 305)
        Me.Pay11.Size = New System.Drawing.Size(45, 20)
        Me.Correct11.Image = Global.My.Resources.incorrect
        Me.Correct11.Location = New System.Drawing.Point(572, 305)
        Me.Correct11.Size = New System.Drawing.Size(20, 20)
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(12, 333)
        Me.Label20.Text = "12"
        Me.Killed12.Image = Global.My.Resources.kill
        Me.Killed12.Location = New System.Drawing.Point(35, 330)
        Me.Killed12.Size = New System.Drawing.Size(20, 20)
        Me.Killed12.Visible = False
        Me.TextBox13.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.My.MySettings.Default, "tb12", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox13.Location = New System.Drawing.Point(60, 330)
        Me.TextBox13.Size = New System.Drawing.Size(100, 20)
        Me.TextBox13.Text = Global.My.MySettings.Default.tb12
        Me.L1.Location = New System.Drawing.Point(165, 330)
        Me.L1.Size = New System.Drawing.Size(45, 20)
        Me.L2.Location = New System.Drawing.Point(215, 330)
        Me.L2.Size = New System.Drawing.Size(45, 20)
        Me.L3.Location = New System.Drawing.Point(265, 330)
        Me.L3.Size = New System.Drawing.Size(45, 20)
        Me.L4.Location = New System.Drawing.Point(315, 330)
        Me.L4.Size = New System.Drawing.Size(45, 20)
        Me.Co12.Location = New System.Drawing.Point(370, 330)
        Me.Co12.Size = New System.Drawing.Size(45, 20)
        Me.Di12.Location = New System.Drawing.Point(420, 330)
        Me.Di12.Size = New System.Drawing.Size(45, 20)
        Me.RC12.Location = New System.Drawing.Point(470, 330)
        Me.RC12.Size = New System.Drawing.Size(45, 20)
        Me.Pay12.Location = New System.Drawing.Point(520, 330)
        Me.Pay12.Size = New System.Drawing.Size(45, 20)
        Me.Correct12.Image = Global.My.Resources.incorrect
        Me.Correct12.Location = New System.Drawing.Point(572, 330)
        Me.Correct12.Size = New System.Drawing.Size(20, 20)
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(12, 363)
        Me.Label22.Text = "Divide by"
        Me.Divide.Location = New System.Drawing.Point(75, 360)
        Me.Divide.Size = New System.Drawing.Size(45, 20)
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(325, 363)
        Me.Label21.Text = "Sums"
        Me.CoSUM.Location = New System.Drawing.Point(370, 360)
        Me.CoSUM.Size = New System.Drawing.Size(45, 20)
        Me.DiSUM.Location = New System.Drawing.Point(420, 360)
        Me.DiSUM.Size = New System.Drawing.Size(45, 20)
        Me.Button1.Location = New System.Drawing.Point(12, 392)
        Me.Button1.Size = New System.Drawing.Size(80, 25)
        Me.Button1.Text = "Calculate"
        Me.Button2.Location = New System.Drawing.Point(100, 392)
        Me.Button2.Size = New System.Drawing.Size(80, 25)
        Me.Button2.Text = "Reset"
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(200, 398)
        Me.LinkLabel1.Text = "About"
        Me.Facebook.Image = Global.My.Resources.facebook
        Me.Facebook.Location = New System.Drawing.Point(532, 392)
        Me.Facebook.Size = New System.Drawing.Size(24, 24)
        Me.Github.Image = Global.My.Resources.github
        Me.Github.Location = New System.Drawing.Point(566, 392)
        Me.Github.Size = New System.Drawing.Size(24, 24)
        Me.ClientSize = New System.Drawing.Size(600, 430)
        Me.Controls.Add(Me.Title)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Killed1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.A1)
        Me.Controls.Add(Me.A2)
        Me.Controls.Add(Me.A3)
        Me.Controls.Add(Me.A4)
        Me.Controls.Add(Me.Co1)
        Me.Controls.Add(Me.Di1)
        Me.Controls.Add(Me.RC1)
        Me.Controls.Add(Me.Pay1)
        Me.Controls.Add(Me.Correct1)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Killed2)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.B1)
        Me.Controls.Add(Me.B2)
        Me.Controls.Add(Me.B3)
        Me.Controls.Add(Me.B4)
        Me.Controls.Add(Me.Co2)
        Me.Controls.Add(Me.Di2)
        Me.Controls.Add(Me.RC2)
        Me.Controls.Add(Me.Pay2)
        Me.Controls.Add(Me.Correct2)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Killed3)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.C1)
        Me.Controls.Add(Me.C2)
        Me.Controls.Add(Me.C3)
        Me.Controls.Add(Me.C4)
        Me.Controls.Add(Me.Co3)
        Me.Controls.Add(Me.Di3)
        Me.Controls.Add(Me.RC3)
        Me.Controls.Add(Me.Pay3)
        Me.Controls.Add(Me.Correct3)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Killed4)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.D1)
        Me.Controls.Add(Me.D2)
        Me.Controls.Add(Me.D3)
        Me.Controls.Add(Me.D4)
        Me.Controls.Add(Me.Co4)
        Me.Controls.Add(Me.Di4)
        Me.Controls.Add(Me.RC4)
        Me.Controls.Add(Me.Pay4)
        Me.Controls.Add(Me.Correct4)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Killed5)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.E1)
        Me.Controls.Add(Me.E2)
        Me.Controls.Add(Me.E3)
        Me.Controls.Add(Me.E4)
        Me.Controls.Add(Me.Co5)
        Me.Controls.Add(Me.Di5)
        Me.Controls.Add(Me.RC5)
        Me.Controls.Add(Me.Pay5)
        Me.Controls.Add(Me.Correct5)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Killed6)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.F1)
        Me.Controls.Add(Me.F2)
        Me.Controls.Add(Me.F3)
        Me.Controls.Add(Me.F4)
        Me.Controls.Add(Me.Co6)
        Me.Controls.Add(Me.Di6)
        Me.Controls.Add(Me.RC6)
        Me.Controls.Add(Me.Pay6)
        Me.Controls.Add(Me.Correct6)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Killed7)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.G1)
        Me.Controls.Add(Me.G2)
        Me.Controls.Add(Me.G3)
        Me.Controls.Add(Me.G4)
        Me.Controls.Add(Me.Co7)
        Me.Controls.Add(Me.Di7)
        Me.Controls.Add(Me.RC7)
        Me.Controls.Add(Me.Pay7)
        Me.Controls.Add(Me.Correct7)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Killed8)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.H1)
        Me.Controls.Add(Me.H2)
        Me.Controls.Add(Me.H3)
        Me.Controls.Add(Me.H4)
        Me.Controls.Add(Me.Co8)
        Me.Controls.Add(Me.Di8)
        Me.Controls.Add(Me.RC8)
        Me.Controls.Add(Me.Pay8)
        Me.Controls.Add(Me.Correct8)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Killed9)
        Me.Controls.Add(Me.TextBox10)
        Me.Controls.Add(Me.I1)
        Me.Controls.Add(Me.I2)
        Me.Controls.Add(Me.I3)
        Me.Controls.Add(Me.I4)
        Me.Controls.Add(Me.Co9)
        Me.Controls.Add(Me.Di9)
        Me.Controls.Add(Me.RC9)
        Me.Controls.Add(Me.Pay9)
        Me.Controls.Add(Me.Correct9)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Killed10)
        Me.Controls.Add(Me.TextBox11)
        Me.Controls.Add(Me.J1)
        Me.Controls.Add(Me.J2)
        Me.Controls.Add(Me.J3)
        Me.Controls.Add(Me.J4)
        Me.Controls.Add(Me.Co10)
        Me.Controls.Add(Me.Di10)
        Me.Controls.Add(Me.RC10)
        Me.Controls.Add(Me.Pay10)
        Me.Controls.Add(Me.Correct10)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Killed11)
        Me.Controls.Add(Me.TextBox12)
        Me.Controls.Add(Me.K1)
        Me.Controls.Add(Me.K2)
        Me.Controls.Add(Me.K3)
        Me.Controls.Add(Me.K4)
        Me.Controls.Add(Me.Co11)
        Me.Controls.Add(Me.Di11)
        Me.Controls.Add(Me.RC11)
        Me.Controls.Add(Me.Pay11)
        Me.Controls.Add(Me.Correct11)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Killed12)
        Me.Controls.Add(Me.TextBox13)
        Me.Controls.Add(Me.L1)
        Me.Controls.Add(Me.L2)
        Me.Controls.Add(Me.L3)
        Me.Controls.Add(Me.L4)
        Me.Controls.Add(Me.Co12)
        Me.Controls.Add(Me.Di12)
        Me.Controls.Add(Me.RC12)
        Me.Controls.Add(Me.Pay12)
        Me.Controls.Add(Me.Correct12)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Divide)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.CoSUM)
        Me.Controls.Add(Me.DiSUM)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Facebook)
        Me.Controls.Add(Me.Github)
        Me.Text = "Calculate"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

End Class
End Namespace
