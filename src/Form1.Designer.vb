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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.OpenFileDialog2 = New System.Windows.Forms.OpenFileDialog()
        Me.süreler = New System.Windows.Forms.Timer(Me.components)
        Me.temel = New System.Windows.Forms.Timer(Me.components)
        Me.gizle = New System.Windows.Forms.Timer(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFileDialog3 = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFileDialog4 = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFileDialog5 = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFileDialog6 = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFileDialog7 = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFileDialog8 = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFileDialog9 = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFileDialog10 = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFileDialog11 = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFileDialog12 = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFileDialog13 = New System.Windows.Forms.OpenFileDialog()
        Me.eddosya5 = New System.Windows.Forms.OpenFileDialog()
        Me.eddosya6 = New System.Windows.Forms.OpenFileDialog()
        Me.eddosya7 = New System.Windows.Forms.OpenFileDialog()
        Me.eddosya8 = New System.Windows.Forms.OpenFileDialog()
        Me.eddosya9 = New System.Windows.Forms.OpenFileDialog()
        Me.eddosya0 = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFileDialog20 = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFileDialog21 = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFileDialog22 = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFileDialog23 = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFileDialog24 = New System.Windows.Forms.OpenFileDialog()
        Me.saka1 = New System.Windows.Forms.Timer(Me.components)
        Me.saka2 = New System.Windows.Forms.Timer(Me.components)
        Me.konusma1file = New System.Windows.Forms.OpenFileDialog()
        Me.atom = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.konusmafile2 = New System.Windows.Forms.OpenFileDialog()
        Me.konusmafile3 = New System.Windows.Forms.OpenFileDialog()
        Me.Yankı = New local_hack_lab.ReactorTheme()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.ReactorTextBox3 = New local_hack_lab.ReactorTextBox()
        Me.AxWindowsMediaPlayer1 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.ReactorTabControl1 = New local_hack_lab.ReactorTabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.rootflagg = New local_hack_lab.ReactorTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.pasifuser = New System.Windows.Forms.PictureBox()
        Me.aktifuser = New System.Windows.Forms.PictureBox()
        Me.pasifroot = New System.Windows.Forms.PictureBox()
        Me.aktifroot = New System.Windows.Forms.PictureBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ReactorTextBox2 = New local_hack_lab.ReactorTextBox()
        Me.ReactorTextBox1 = New local_hack_lab.ReactorTextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape4 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.AxWindowsMediaPlayer2 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.hazir = New System.Windows.Forms.Button()
        Me.iletisim = New System.Windows.Forms.Button()
        Me.Bilgi = New System.Windows.Forms.Button()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Yankı.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ReactorTabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pasifuser, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.aktifuser, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pasifroot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.aktifroot, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxWindowsMediaPlayer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'süreler
        '
        Me.süreler.Enabled = True
        '
        'temel
        '
        Me.temel.Enabled = True
        Me.temel.Interval = 1000
        '
        'eddosya5
        '
        Me.eddosya5.FileName = "OpenFileDialog14"
        '
        'eddosya6
        '
        Me.eddosya6.FileName = "OpenFileDialog15"
        '
        'eddosya7
        '
        Me.eddosya7.FileName = "OpenFileDialog16"
        '
        'eddosya8
        '
        Me.eddosya8.FileName = "OpenFileDialog17"
        '
        'eddosya9
        '
        Me.eddosya9.FileName = "OpenFileDialog18"
        '
        'eddosya0
        '
        Me.eddosya0.FileName = "OpenFileDialog19"
        '
        'OpenFileDialog20
        '
        Me.OpenFileDialog20.FileName = "OpenFileDialog20"
        '
        'OpenFileDialog21
        '
        Me.OpenFileDialog21.FileName = "OpenFileDialog21"
        '
        'OpenFileDialog22
        '
        Me.OpenFileDialog22.FileName = "OpenFileDialog22"
        '
        'OpenFileDialog23
        '
        Me.OpenFileDialog23.FileName = "OpenFileDialog23"
        '
        'OpenFileDialog24
        '
        Me.OpenFileDialog24.FileName = "OpenFileDialog24"
        '
        'saka1
        '
        Me.saka1.Interval = 60000
        '
        'saka2
        '
        Me.saka2.Enabled = True
        Me.saka2.Interval = 1000
        '
        'atom
        '
        Me.atom.Enabled = True
        Me.atom.Interval = 1000
        '
        'Timer2
        '
        Me.Timer2.Interval = 60000
        '
        'Yankı
        '
        Me.Yankı.Controls.Add(Me.PictureBox2)
        Me.Yankı.Controls.Add(Me.Label25)
        Me.Yankı.Controls.Add(Me.Label24)
        Me.Yankı.Controls.Add(Me.Label23)
        Me.Yankı.Controls.Add(Me.Label22)
        Me.Yankı.Controls.Add(Me.Label21)
        Me.Yankı.Controls.Add(Me.Label20)
        Me.Yankı.Controls.Add(Me.Button7)
        Me.Yankı.Controls.Add(Me.Button6)
        Me.Yankı.Controls.Add(Me.Button4)
        Me.Yankı.Controls.Add(Me.ReactorTextBox3)
        Me.Yankı.Controls.Add(Me.AxWindowsMediaPlayer1)
        Me.Yankı.Controls.Add(Me.ReactorTabControl1)
        Me.Yankı.Controls.Add(Me.AxWindowsMediaPlayer2)
        Me.Yankı.Controls.Add(Me.hazir)
        Me.Yankı.Controls.Add(Me.iletisim)
        Me.Yankı.Controls.Add(Me.Bilgi)
        Me.Yankı.Controls.Add(Me.CheckBox2)
        Me.Yankı.Controls.Add(Me.CheckBox1)
        Me.Yankı.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Yankı.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.Yankı.Location = New System.Drawing.Point(0, 0)
        Me.Yankı.Name = "Yankı"
        Me.Yankı.Size = New System.Drawing.Size(762, 688)
        Me.Yankı.TabIndex = 0
        Me.Yankı.Text = "Local Hack Lab."
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Image = My.Resources.Resources.ctffson
        Me.PictureBox2.Location = New System.Drawing.Point(337, 58)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(143, 63)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 165
        Me.PictureBox2.TabStop = False
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer))
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.White
        Me.Label25.Location = New System.Drawing.Point(689, 107)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(46, 13)
        Me.Label25.TabIndex = 164
        Me.Label25.Text = "Who is"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer))
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.White
        Me.Label24.Location = New System.Drawing.Point(630, 107)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(50, 13)
        Me.Label24.TabIndex = 163
        Me.Label24.Text = "What is"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer))
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.White
        Me.Label23.Location = New System.Drawing.Point(588, 108)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(37, 13)
        Me.Label23.TabIndex = 162
        Me.Label23.Text = "Good"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer))
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.White
        Me.Label22.Location = New System.Drawing.Point(537, 107)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(33, 13)
        Me.Label22.TabIndex = 161
        Me.Label22.Text = "Stop"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer))
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.White
        Me.Label21.Location = New System.Drawing.Point(246, 110)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(50, 13)
        Me.Label21.TabIndex = 160
        Me.Label21.Text = "Medium"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer))
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(191, 110)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(44, 13)
        Me.Label20.TabIndex = 159
        Me.Label20.Text = "Github"
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.Transparent
        Me.Button7.BackgroundImage = My.Resources.Resources.Aktif
        Me.Button7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button7.FlatAppearance.BorderSize = 0
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Location = New System.Drawing.Point(241, 62)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(55, 43)
        Me.Button7.TabIndex = 157
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Transparent
        Me.Button6.BackgroundImage = My.Resources.Resources.Aktif
        Me.Button6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Location = New System.Drawing.Point(180, 63)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(55, 43)
        Me.Button6.TabIndex = 156
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Transparent
        Me.Button4.BackgroundImage = CType(resources.GetObject("Button4.BackgroundImage"), System.Drawing.Image)
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Location = New System.Drawing.Point(515, 62)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(55, 43)
        Me.Button4.TabIndex = 117
        Me.Button4.UseVisualStyleBackColor = False
        '
        'ReactorTextBox3
        '
        Me.ReactorTextBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(37, Byte), Integer))
        Me.ReactorTextBox3.Enabled = False
        Me.ReactorTextBox3.ForeColor = System.Drawing.Color.White
        Me.ReactorTextBox3.Location = New System.Drawing.Point(164, 658)
        Me.ReactorTextBox3.MaxCharacters = 32767
        Me.ReactorTextBox3.Name = "ReactorTextBox3"
        Me.ReactorTextBox3.Size = New System.Drawing.Size(440, 22)
        Me.ReactorTextBox3.TabIndex = 155
        Me.ReactorTextBox3.Text = "ID"
        Me.ReactorTextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ReactorTextBox3.UsePasswordMask = False
        '
        'AxWindowsMediaPlayer1
        '
        Me.AxWindowsMediaPlayer1.Enabled = True
        Me.AxWindowsMediaPlayer1.Location = New System.Drawing.Point(131, 81)
        Me.AxWindowsMediaPlayer1.Name = "AxWindowsMediaPlayer1"
        Me.AxWindowsMediaPlayer1.OcxState = CType(resources.GetObject("AxWindowsMediaPlayer1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWindowsMediaPlayer1.Size = New System.Drawing.Size(35, 39)
        Me.AxWindowsMediaPlayer1.TabIndex = 138
        Me.AxWindowsMediaPlayer1.Visible = False
        '
        'ReactorTabControl1
        '
        Me.ReactorTabControl1.Controls.Add(Me.TabPage1)
        Me.ReactorTabControl1.Controls.Add(Me.TabPage2)
        Me.ReactorTabControl1.Controls.Add(Me.TabPage3)
        Me.ReactorTabControl1.Controls.Add(Me.TabPage4)
        Me.ReactorTabControl1.Controls.Add(Me.TabPage5)
        Me.ReactorTabControl1.Controls.Add(Me.TabPage7)
        Me.ReactorTabControl1.Location = New System.Drawing.Point(12, 126)
        Me.ReactorTabControl1.Multiline = True
        Me.ReactorTabControl1.Name = "ReactorTabControl1"
        Me.ReactorTabControl1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ReactorTabControl1.SelectedIndex = 0
        Me.ReactorTabControl1.Size = New System.Drawing.Size(730, 530)
        Me.ReactorTabControl1.TabBorderColor = System.Drawing.Color.White
        Me.ReactorTabControl1.TabIndex = 67
        Me.ReactorTabControl1.TabTextColor = System.Drawing.Color.White
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.TabPage1.Controls.Add(Me.Button5)
        Me.TabPage1.Controls.Add(Me.Button3)
        Me.TabPage1.Controls.Add(Me.Label19)
        Me.TabPage1.Controls.Add(Me.Label14)
        Me.TabPage1.Controls.Add(Me.Label13)
        Me.TabPage1.Controls.Add(Me.Label12)
        Me.TabPage1.Controls.Add(Me.Label11)
        Me.TabPage1.Controls.Add(Me.PictureBox6)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.rootflagg)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.pasifuser)
        Me.TabPage1.Controls.Add(Me.aktifuser)
        Me.TabPage1.Controls.Add(Me.pasifroot)
        Me.TabPage1.Controls.Add(Me.aktifroot)
        Me.TabPage1.Controls.Add(Me.Button2)
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Controls.Add(Me.ReactorTextBox2)
        Me.TabPage1.Controls.Add(Me.ReactorTextBox1)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.ShapeContainer1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(722, 501)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Main Tasks"
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Transparent
        Me.Button5.BackgroundImage = My.Resources.Resources.Kaydet
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button5.Location = New System.Drawing.Point(252, 135)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(49, 45)
        Me.Button5.TabIndex = 158
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Transparent
        Me.Button3.BackgroundImage = My.Resources.Resources.Kaydet
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button3.Location = New System.Drawing.Point(194, 135)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(49, 45)
        Me.Button3.TabIndex = 65
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer))
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(31, 150)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(147, 13)
        Me.Label19.TabIndex = 157
        Me.Label19.Text = "Machine download links:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer))
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(318, 370)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(79, 13)
        Me.Label14.TabIndex = 155
        Me.Label14.Text = "VERY SOON"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer))
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(396, 77)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(62, 13)
        Me.Label13.TabIndex = 156
        Me.Label13.Text = "User flag:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer))
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(395, 36)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(63, 13)
        Me.Label12.TabIndex = 155
        Me.Label12.Text = "Root flag:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer))
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(374, 12)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(99, 13)
        Me.Label11.TabIndex = 154
        Me.Label11.Text = "Flag Codes Test"
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = My.Resources.Resources.atom
        Me.PictureBox6.Location = New System.Drawing.Point(34, 52)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(59, 54)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 153
        Me.PictureBox6.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(283, 199)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(190, 13)
        Me.Label4.TabIndex = 152
        Me.Label4.Text = "Required to generate secret key"
        '
        'rootflagg
        '
        Me.rootflagg.BackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(37, Byte), Integer))
        Me.rootflagg.Enabled = False
        Me.rootflagg.ForeColor = System.Drawing.Color.White
        Me.rootflagg.Location = New System.Drawing.Point(148, 215)
        Me.rootflagg.MaxCharacters = 32767
        Me.rootflagg.Name = "rootflagg"
        Me.rootflagg.Size = New System.Drawing.Size(440, 22)
        Me.rootflagg.TabIndex = 151
        Me.rootflagg.Text = "Root Flag"
        Me.rootflagg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.rootflagg.UsePasswordMask = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(122, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(62, 13)
        Me.Label3.TabIndex = 150
        Me.Label3.Text = "Hacked ?"
        '
        'pasifuser
        '
        Me.pasifuser.Image = My.Resources.Resources.pasif
        Me.pasifuser.Location = New System.Drawing.Point(114, 83)
        Me.pasifuser.Name = "pasifuser"
        Me.pasifuser.Size = New System.Drawing.Size(32, 32)
        Me.pasifuser.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pasifuser.TabIndex = 149
        Me.pasifuser.TabStop = False
        '
        'aktifuser
        '
        Me.aktifuser.Image = My.Resources.Resources.Okey2ı
        Me.aktifuser.Location = New System.Drawing.Point(152, 83)
        Me.aktifuser.Name = "aktifuser"
        Me.aktifuser.Size = New System.Drawing.Size(32, 32)
        Me.aktifuser.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.aktifuser.TabIndex = 148
        Me.aktifuser.TabStop = False
        '
        'pasifroot
        '
        Me.pasifroot.Image = My.Resources.Resources.pasif
        Me.pasifroot.Location = New System.Drawing.Point(114, 42)
        Me.pasifroot.Name = "pasifroot"
        Me.pasifroot.Size = New System.Drawing.Size(32, 32)
        Me.pasifroot.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pasifroot.TabIndex = 147
        Me.pasifroot.TabStop = False
        '
        'aktifroot
        '
        Me.aktifroot.Image = My.Resources.Resources.Okey2ı
        Me.aktifroot.Location = New System.Drawing.Point(152, 42)
        Me.aktifroot.Name = "aktifroot"
        Me.aktifroot.Size = New System.Drawing.Size(32, 32)
        Me.aktifroot.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.aktifroot.TabIndex = 146
        Me.aktifroot.TabStop = False
        '
        'Button2
        '
        Me.Button2.BackgroundImage = My.Resources.Resources.tekrar
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button2.Location = New System.Drawing.Point(652, 81)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(49, 45)
        Me.Button2.TabIndex = 145
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.BackgroundImage = My.Resources.Resources.tekrar
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button1.Location = New System.Drawing.Point(652, 41)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(49, 45)
        Me.Button1.TabIndex = 144
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ReactorTextBox2
        '
        Me.ReactorTextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(37, Byte), Integer))
        Me.ReactorTextBox2.ForeColor = System.Drawing.Color.White
        Me.ReactorTextBox2.Location = New System.Drawing.Point(206, 93)
        Me.ReactorTextBox2.MaxCharacters = 32767
        Me.ReactorTextBox2.Name = "ReactorTextBox2"
        Me.ReactorTextBox2.Size = New System.Drawing.Size(440, 22)
        Me.ReactorTextBox2.TabIndex = 143
        Me.ReactorTextBox2.Text = "Enter User Flag"
        Me.ReactorTextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ReactorTextBox2.UsePasswordMask = False
        '
        'ReactorTextBox1
        '
        Me.ReactorTextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(37, Byte), Integer))
        Me.ReactorTextBox1.ForeColor = System.Drawing.Color.White
        Me.ReactorTextBox1.Location = New System.Drawing.Point(206, 52)
        Me.ReactorTextBox1.MaxCharacters = 32767
        Me.ReactorTextBox1.Name = "ReactorTextBox1"
        Me.ReactorTextBox1.Size = New System.Drawing.Size(440, 22)
        Me.ReactorTextBox1.TabIndex = 142
        Me.ReactorTextBox1.Text = "Enter Root Flag"
        Me.ReactorTextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ReactorTextBox1.UsePasswordMask = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer))
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(31, 12)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(87, 13)
        Me.Label7.TabIndex = 110
        Me.Label7.Text = "Atom Machine"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(3, 3)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape1, Me.RectangleShape4})
        Me.ShapeContainer1.Size = New System.Drawing.Size(716, 495)
        Me.ShapeContainer1.TabIndex = 141
        Me.ShapeContainer1.TabStop = False
        '
        'RectangleShape1
        '
        Me.RectangleShape1.BorderColor = System.Drawing.Color.White
        Me.RectangleShape1.Location = New System.Drawing.Point(4, 251)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(705, 242)
        '
        'RectangleShape4
        '
        Me.RectangleShape4.BorderColor = System.Drawing.Color.White
        Me.RectangleShape4.Location = New System.Drawing.Point(3, 0)
        Me.RectangleShape4.Name = "RectangleShape4"
        Me.RectangleShape4.Size = New System.Drawing.Size(705, 242)
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.TabPage2.Controls.Add(Me.Label15)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(722, 501)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Dockers Hack"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer))
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(322, 244)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(79, 13)
        Me.Label15.TabIndex = 156
        Me.Label15.Text = "VERY SOON"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.TabPage3.Controls.Add(Me.Label16)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(722, 501)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Webs Hack"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer))
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(322, 244)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(79, 13)
        Me.Label16.TabIndex = 156
        Me.Label16.Text = "VERY SOON"
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.TabPage4.Controls.Add(Me.Label17)
        Me.TabPage4.Location = New System.Drawing.Point(4, 25)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(722, 501)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Others"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer))
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(322, 244)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(79, 13)
        Me.Label17.TabIndex = 156
        Me.Label17.Text = "VERY SOON"
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.TabPage5.Controls.Add(Me.Label18)
        Me.TabPage5.Location = New System.Drawing.Point(4, 25)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(722, 501)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Secret Keys"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer))
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(322, 244)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(79, 13)
        Me.Label18.TabIndex = 156
        Me.Label18.Text = "VERY SOON"
        '
        'TabPage7
        '
        Me.TabPage7.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.TabPage7.Controls.Add(Me.Label10)
        Me.TabPage7.Controls.Add(Me.Label5)
        Me.TabPage7.Controls.Add(Me.Label2)
        Me.TabPage7.Controls.Add(Me.Label1)
        Me.TabPage7.Controls.Add(Me.Label6)
        Me.TabPage7.Controls.Add(Me.Label8)
        Me.TabPage7.Controls.Add(Me.Label9)
        Me.TabPage7.Controls.Add(Me.Label114)
        Me.TabPage7.Controls.Add(Me.Label113)
        Me.TabPage7.Controls.Add(Me.Label112)
        Me.TabPage7.Controls.Add(Me.Label111)
        Me.TabPage7.Controls.Add(Me.Label110)
        Me.TabPage7.Controls.Add(Me.Label107)
        Me.TabPage7.Controls.Add(Me.Label104)
        Me.TabPage7.Controls.Add(Me.Label66)
        Me.TabPage7.Controls.Add(Me.Label61)
        Me.TabPage7.Controls.Add(Me.PictureBox1)
        Me.TabPage7.Location = New System.Drawing.Point(4, 25)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(722, 501)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "Information "
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(6, 452)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(48, 12)
        Me.Label10.TabIndex = 165
        Me.Label10.Text = "Medium:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(54, 452)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(170, 12)
        Me.Label5.TabIndex = 164
        Me.Label5.Text = "https://author.example/"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(6, 475)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(42, 12)
        Me.Label2.TabIndex = 163
        Me.Label2.Text = "Github:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(54, 475)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(180, 12)
        Me.Label1.TabIndex = 162
        Me.Label1.Text = "https://code.example/author"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(32, 267)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(103, 12)
        Me.Label6.TabIndex = 161
        Me.Label6.Text = "Pritavik Ç. (Ralberex)"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(40, 288)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(85, 12)
        Me.Label8.TabIndex = 160
        Me.Label8.Text = "2021 - Ralberex"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(50, 246)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(49, 12)
        Me.Label9.TabIndex = 159
        Me.Label9.Text = "Yapımcı:"
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer))
        Me.Label114.ForeColor = System.Drawing.Color.White
        Me.Label114.Location = New System.Drawing.Point(231, 50)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(93, 12)
        Me.Label114.TabIndex = 150
        Me.Label114.Text = "Kullanıcıya aittir. "
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer))
        Me.Label113.ForeColor = System.Drawing.Color.White
        Me.Label113.Location = New System.Drawing.Point(32, 50)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(195, 12)
        Me.Label113.TabIndex = 149
        Me.Label113.Text = "Kullanımdan doğabilecek Tüm zararlar"
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer))
        Me.Label112.ForeColor = System.Drawing.Color.White
        Me.Label112.Location = New System.Drawing.Point(417, 28)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(99, 12)
        Me.Label112.TabIndex = 148
        Me.Label112.Text = "İndirme Yapmayın."
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer))
        Me.Label111.ForeColor = System.Drawing.Color.White
        Me.Label111.Location = New System.Drawing.Point(279, 28)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(143, 12)
        Me.Label111.TabIndex = 147
        Me.Label111.Text = "Başka site ve kaynaklardan"
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer))
        Me.Label110.ForeColor = System.Drawing.Color.White
        Me.Label110.Location = New System.Drawing.Point(26, 28)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(256, 12)
        Me.Label110.TabIndex = 146
        Me.Label110.Text = " https://code.example/author adresi dışında"
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer))
        Me.Label107.ForeColor = System.Drawing.Color.White
        Me.Label107.Location = New System.Drawing.Point(343, 12)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(53, 12)
        Me.Label107.TabIndex = 143
        Me.Label107.Text = "ÖNEMLİ:"
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer))
        Me.Label104.ForeColor = System.Drawing.Color.White
        Me.Label104.Location = New System.Drawing.Point(595, 267)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(103, 12)
        Me.Label104.TabIndex = 142
        Me.Label104.Text = "Pritavik Ç. (Ralberex)"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer))
        Me.Label66.ForeColor = System.Drawing.Color.White
        Me.Label66.Location = New System.Drawing.Point(603, 288)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(85, 12)
        Me.Label66.TabIndex = 141
        Me.Label66.Text = "2021 - Ralberex"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer))
        Me.Label61.ForeColor = System.Drawing.Color.White
        Me.Label61.Location = New System.Drawing.Point(614, 246)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(49, 12)
        Me.Label61.TabIndex = 140
        Me.Label61.Text = "Yapımcı:"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.icon
        Me.PictureBox1.Location = New System.Drawing.Point(177, 122)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(377, 288)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 155
        Me.PictureBox1.TabStop = False
        '
        'AxWindowsMediaPlayer2
        '
        Me.AxWindowsMediaPlayer2.Enabled = True
        Me.AxWindowsMediaPlayer2.Location = New System.Drawing.Point(171, 81)
        Me.AxWindowsMediaPlayer2.Name = "AxWindowsMediaPlayer2"
        Me.AxWindowsMediaPlayer2.OcxState = CType(resources.GetObject("AxWindowsMediaPlayer2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWindowsMediaPlayer2.Size = New System.Drawing.Size(35, 39)
        Me.AxWindowsMediaPlayer2.TabIndex = 66
        Me.AxWindowsMediaPlayer2.Visible = False
        '
        'hazir
        '
        Me.hazir.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer))
        Me.hazir.BackgroundImage = CType(resources.GetObject("hazir.BackgroundImage"), System.Drawing.Image)
        Me.hazir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.hazir.FlatAppearance.BorderSize = 0
        Me.hazir.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.hazir.ForeColor = System.Drawing.SystemColors.ControlText
        Me.hazir.Location = New System.Drawing.Point(576, 60)
        Me.hazir.Name = "hazir"
        Me.hazir.Size = New System.Drawing.Size(49, 45)
        Me.hazir.TabIndex = 65
        Me.hazir.UseVisualStyleBackColor = False
        '
        'iletisim
        '
        Me.iletisim.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer))
        Me.iletisim.BackgroundImage = CType(resources.GetObject("iletisim.BackgroundImage"), System.Drawing.Image)
        Me.iletisim.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.iletisim.FlatAppearance.BorderSize = 0
        Me.iletisim.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.iletisim.ForeColor = System.Drawing.SystemColors.ControlText
        Me.iletisim.Location = New System.Drawing.Point(686, 57)
        Me.iletisim.Name = "iletisim"
        Me.iletisim.Size = New System.Drawing.Size(49, 45)
        Me.iletisim.TabIndex = 64
        Me.iletisim.UseVisualStyleBackColor = False
        '
        'Bilgi
        '
        Me.Bilgi.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer))
        Me.Bilgi.BackgroundImage = CType(resources.GetObject("Bilgi.BackgroundImage"), System.Drawing.Image)
        Me.Bilgi.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Bilgi.FlatAppearance.BorderSize = 0
        Me.Bilgi.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Bilgi.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Bilgi.Location = New System.Drawing.Point(631, 60)
        Me.Bilgi.Name = "Bilgi"
        Me.Bilgi.Size = New System.Drawing.Size(49, 45)
        Me.Bilgi.TabIndex = 63
        Me.Bilgi.UseVisualStyleBackColor = False
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer))
        Me.CheckBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.CheckBox2.ForeColor = System.Drawing.Color.White
        Me.CheckBox2.Location = New System.Drawing.Point(23, 85)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(102, 17)
        Me.CheckBox2.TabIndex = 36
        Me.CheckBox2.Text = "Herzaman Üstte"
        Me.CheckBox2.UseVisualStyleBackColor = False
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer))
        Me.CheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.CheckBox1.ForeColor = System.Drawing.Color.White
        Me.CheckBox1.Location = New System.Drawing.Point(23, 63)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(151, 17)
        Me.CheckBox1.TabIndex = 35
        Me.CheckBox1.Text = "Gizle Aktif Pasif Tuşu ""F7"""
        Me.CheckBox1.UseVisualStyleBackColor = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(762, 688)
        Me.Controls.Add(Me.Yankı)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "Elite Komut Sistemi"
        Me.Yankı.ResumeLayout(False)
        Me.Yankı.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ReactorTabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pasifuser, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.aktifuser, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pasifroot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.aktifroot, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxWindowsMediaPlayer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Yankı As ReactorTheme
    Friend WithEvents AxWindowsMediaPlayer2 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents hazir As Button
    Friend WithEvents iletisim As Button
    Friend WithEvents Bilgi As Button
    Friend WithEvents CheckBox2 As CheckBox
    Friend WithEvents CheckBox1 As CheckBox
    Friend WithEvents OpenFileDialog2 As OpenFileDialog
    Friend WithEvents süreler As Timer
    Friend WithEvents temel As Timer
    Friend WithEvents gizle As Timer
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents OpenFileDialog3 As OpenFileDialog
    Friend WithEvents OpenFileDialog4 As OpenFileDialog
    Friend WithEvents OpenFileDialog5 As OpenFileDialog
    Friend WithEvents OpenFileDialog6 As OpenFileDialog
    Friend WithEvents OpenFileDialog7 As OpenFileDialog
    Friend WithEvents OpenFileDialog8 As OpenFileDialog
    Friend WithEvents OpenFileDialog9 As OpenFileDialog
    Friend WithEvents OpenFileDialog10 As OpenFileDialog
    Friend WithEvents OpenFileDialog11 As OpenFileDialog
    Friend WithEvents OpenFileDialog12 As OpenFileDialog
    Friend WithEvents OpenFileDialog13 As OpenFileDialog
    Friend WithEvents eddosya5 As OpenFileDialog
    Friend WithEvents eddosya6 As OpenFileDialog
    Friend WithEvents eddosya7 As OpenFileDialog
    Friend WithEvents eddosya8 As OpenFileDialog
    Friend WithEvents eddosya9 As OpenFileDialog
    Friend WithEvents eddosya0 As OpenFileDialog
    Friend WithEvents OpenFileDialog20 As OpenFileDialog
    Friend WithEvents OpenFileDialog21 As OpenFileDialog
    Friend WithEvents OpenFileDialog22 As OpenFileDialog
    Friend WithEvents OpenFileDialog23 As OpenFileDialog
    Friend WithEvents OpenFileDialog24 As OpenFileDialog
    Friend WithEvents saka1 As Timer
    Friend WithEvents saka2 As Timer
    Friend WithEvents konusma1file As OpenFileDialog
    Friend WithEvents atom As Timer
    Friend WithEvents Timer2 As Timer
    Friend WithEvents konusmafile2 As OpenFileDialog
    Friend WithEvents konusmafile3 As OpenFileDialog
    Friend WithEvents ReactorTabControl1 As ReactorTabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents Label7 As Label
    Friend WithEvents Button4 As Button
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape4 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents TabPage4 As TabPage
    Friend WithEvents TabPage5 As TabPage
    Friend WithEvents TabPage7 As TabPage
    Friend WithEvents Label10 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Label114 As Label
    Friend WithEvents Label113 As Label
    Friend WithEvents Label112 As Label
    Friend WithEvents Label111 As Label
    Friend WithEvents Label110 As Label
    Friend WithEvents Label107 As Label
    Friend WithEvents Label104 As Label
    Friend WithEvents Label66 As Label
    Friend WithEvents Label61 As Label
    Friend WithEvents AxWindowsMediaPlayer1 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents ReactorTextBox2 As ReactorTextBox
    Friend WithEvents ReactorTextBox1 As ReactorTextBox
    Friend WithEvents RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents Label3 As Label
    Friend WithEvents pasifuser As PictureBox
    Friend WithEvents aktifuser As PictureBox
    Friend WithEvents pasifroot As PictureBox
    Friend WithEvents aktifroot As PictureBox
    Friend WithEvents Button2 As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents rootflagg As ReactorTextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents PictureBox6 As PictureBox
    Friend WithEvents Label11 As Label
    Friend WithEvents ReactorTextBox3 As ReactorTextBox
    Friend WithEvents Label13 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents Button3 As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents Button7 As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents Label20 As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents Label23 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents PictureBox2 As PictureBox
End Class
