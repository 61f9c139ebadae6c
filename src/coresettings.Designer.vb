Partial Class CoreSettings
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            strip.logger.Close()
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage11 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage13 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage15 As System.Windows.Forms.TabPage
    Friend WithEvents produinfo As System.Windows.Forms.Label
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents branchversion As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents opacstat As System.Windows.Forms.Label
    Friend WithEvents TabPageMainMenu As System.Windows.Forms.TabPage
    Friend WithEvents TabPageSecurity As System.Windows.Forms.TabPage
    Friend WithEvents TabPageDiagnostics As System.Windows.Forms.TabPage
    Friend WithEvents TabPageUpdates As System.Windows.Forms.TabPage
    Friend WithEvents TabPageAbout As System.Windows.Forms.TabPage
    Friend WithEvents TabPageSpecs As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(CoreSettings))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPageMainMenu = New System.Windows.Forms.TabPage()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.TabPageUpdates = New System.Windows.Forms.TabPage()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.TabPage11 = New System.Windows.Forms.TabPage()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.TabPage13 = New System.Windows.Forms.TabPage()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.TabPageDiagnostics = New System.Windows.Forms.TabPage()
        Me.TabPageSecurity = New System.Windows.Forms.TabPage()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.TabPageAbout = New System.Windows.Forms.TabPage()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.opacstat = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.branchversion = New System.Windows.Forms.Label()
        Me.produinfo = New System.Windows.Forms.Label()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.TabPageSpecs = New System.Windows.Forms.TabPage()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TabPage15 = New System.Windows.Forms.TabPage()
        Me.TabControl1.SuspendLayout()
        Me.TabPageMainMenu.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPageUpdates.SuspendLayout()
        Me.TabPage11.SuspendLayout()
        Me.TabPage13.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.TabPageSecurity.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.TabPageAbout.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPageSpecs.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPageMainMenu)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPageUpdates)
        Me.TabControl1.Controls.Add(Me.TabPage11)
        Me.TabControl1.Controls.Add(Me.TabPage13)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPageAbout)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPageDiagnostics)
        Me.TabControl1.Controls.Add(Me.TabPageSecurity)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPageSpecs)
        Me.TabControl1.Controls.Add(Me.TabPage15)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(746, 501)
        Me.TabControl1.TabIndex = 0
        '
        'TabPageMainMenu
        '
        Me.TabPageMainMenu.AutoScroll = True
        Me.TabPageMainMenu.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TabPageMainMenu.Controls.Add(Me.Button12)
        Me.TabPageMainMenu.Controls.Add(Me.Button8)
        Me.TabPageMainMenu.Controls.Add(Me.Button4)
        Me.TabPageMainMenu.Controls.Add(Me.Button11)
        Me.TabPageMainMenu.Controls.Add(Me.Button10)
        Me.TabPageMainMenu.Controls.Add(Me.Button9)
        Me.TabPageMainMenu.Controls.Add(Me.Button7)
        Me.TabPageMainMenu.Controls.Add(Me.Button6)
        Me.TabPageMainMenu.Controls.Add(Me.Button5)
        Me.TabPageMainMenu.Font = New System.Drawing.Font("Calibri", 15.0!)
        Me.TabPageMainMenu.ForeColor = System.Drawing.Color.White
        Me.TabPageMainMenu.Location = New System.Drawing.Point(4, 22)
        Me.TabPageMainMenu.Name = "TabPageMainMenu"
        Me.TabPageMainMenu.Size = New System.Drawing.Size(738, 475)
        Me.TabPageMainMenu.TabIndex = 0
        Me.TabPageMainMenu.Text = "Main Menu"
        '
        'Button12
        '
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.Location = New System.Drawing.Point(24, 24)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(690, 62)
        Me.Button12.TabIndex = 8
        Me.Button12.Text = "Change To List View"
        '
        'Button8
        '
        Me.Button8.Enabled = False
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Image = CType(resources.GetObject("Button8.Image"), System.Drawing.Image)
        Me.Button8.Location = New System.Drawing.Point(24, 240)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(182, 157)
        Me.Button8.TabIndex = 4
        Me.Button8.Text = "Dock"
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Button4
        '
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Image = CType(resources.GetObject("Button4.Image"), System.Drawing.Image)
        Me.Button4.Location = New System.Drawing.Point(24, 80)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(182, 162)
        Me.Button4.TabIndex = 0
        Me.Button4.Text = "About"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Button11
        '
        Me.Button11.Enabled = False
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Image = CType(resources.GetObject("Button11.Image"), System.Drawing.Image)
        Me.Button11.Location = New System.Drawing.Point(542, 240)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(172, 157)
        Me.Button11.TabIndex = 7
        Me.Button11.Text = "Additional Dependancies"
        Me.Button11.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Button10
        '
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Image = CType(resources.GetObject("Button10.Image"), System.Drawing.Image)
        Me.Button10.Location = New System.Drawing.Point(372, 240)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(172, 157)
        Me.Button10.TabIndex = 6
        Me.Button10.Text = "Updates"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Button9
        '
        Me.Button9.Enabled = False
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Image = CType(resources.GetObject("Button9.Image"), System.Drawing.Image)
        Me.Button9.Location = New System.Drawing.Point(200, 240)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(172, 157)
        Me.Button9.TabIndex = 5
        Me.Button9.Text = "Activation"
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Button7
        '
        Me.Button7.Enabled = False
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Image = CType(resources.GetObject("Button7.Image"), System.Drawing.Image)
        Me.Button7.Location = New System.Drawing.Point(542, 80)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(172, 162)
        Me.Button7.TabIndex = 3
        Me.Button7.Text = "Storage"
        Me.Button7.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Button6
        '
        Me.Button6.Enabled = False
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Image = CType(resources.GetObject("Button6.Image"), System.Drawing.Image)
        Me.Button6.Location = New System.Drawing.Point(372, 80)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(172, 162)
        Me.Button6.TabIndex = 2
        Me.Button6.Text = "Display"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Button5
        '
        Me.Button5.Enabled = False
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Image = CType(resources.GetObject("Button5.Image"), System.Drawing.Image)
        Me.Button5.Location = New System.Drawing.Point(200, 80)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(172, 162)
        Me.Button5.TabIndex = 1
        Me.Button5.Text = "Connectivity"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TabPage2.Controls.Add(Me.Button27)
        Me.TabPage2.Controls.Add(Me.Button26)
        Me.TabPage2.Controls.Add(Me.Button25)
        Me.TabPage2.Controls.Add(Me.Button24)
        Me.TabPage2.Controls.Add(Me.Button23)
        Me.TabPage2.Controls.Add(Me.Button22)
        Me.TabPage2.Controls.Add(Me.Button21)
        Me.TabPage2.Controls.Add(Me.Button20)
        Me.TabPage2.Controls.Add(Me.Button19)
        Me.TabPage2.Controls.Add(Me.Button18)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(738, 475)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Main Menu 2"
        '
        'Button27
        '
        Me.Button27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button27.Font = New System.Drawing.Font("Calibri", 15.0!)
        Me.Button27.ForeColor = System.Drawing.Color.White
        Me.Button27.Image = CType(resources.GetObject("Button27.Image"), System.Drawing.Image)
        Me.Button27.Location = New System.Drawing.Point(542, 240)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(172, 157)
        Me.Button27.TabIndex = 9
        Me.Button27.Text = " Exit"
        Me.Button27.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Button26
        '
        Me.Button26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button26.Font = New System.Drawing.Font("Calibri", 15.0!)
        Me.Button26.ForeColor = System.Drawing.Color.White
        Me.Button26.Image = CType(resources.GetObject("Button26.Image"), System.Drawing.Image)
        Me.Button26.Location = New System.Drawing.Point(542, 80)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(172, 162)
        Me.Button26.TabIndex = 8
        Me.Button26.Text = "Advanced Mode"
        Me.Button26.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Button25
        '
        Me.Button25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button25.Font = New System.Drawing.Font("Calibri", 15.0!)
        Me.Button25.ForeColor = System.Drawing.Color.White
        Me.Button25.Image = CType(resources.GetObject("Button25.Image"), System.Drawing.Image)
        Me.Button25.Location = New System.Drawing.Point(372, 240)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(172, 157)
        Me.Button25.TabIndex = 7
        Me.Button25.Text = " Help"
        Me.Button25.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Button24
        '
        Me.Button24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button24.Font = New System.Drawing.Font("Calibri", 15.0!)
        Me.Button24.ForeColor = System.Drawing.Color.White
        Me.Button24.Image = CType(resources.GetObject("Button24.Image"), System.Drawing.Image)
        Me.Button24.Location = New System.Drawing.Point(372, 80)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(172, 162)
        Me.Button24.TabIndex = 6
        Me.Button24.Text = "PC Specs"
        Me.Button24.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Button23
        '
        Me.Button23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button23.Font = New System.Drawing.Font("Calibri", 15.0!)
        Me.Button23.ForeColor = System.Drawing.Color.White
        Me.Button23.Image = CType(resources.GetObject("Button23.Image"), System.Drawing.Image)
        Me.Button23.Location = New System.Drawing.Point(200, 240)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(172, 157)
        Me.Button23.TabIndex = 5
        Me.Button23.Text = " Battery"
        Me.Button23.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Button22
        '
        Me.Button22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button22.Font = New System.Drawing.Font("Calibri", 15.0!)
        Me.Button22.ForeColor = System.Drawing.Color.White
        Me.Button22.Image = CType(resources.GetObject("Button22.Image"), System.Drawing.Image)
        Me.Button22.Location = New System.Drawing.Point(200, 80)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(172, 162)
        Me.Button22.TabIndex = 4
        Me.Button22.Text = "Drivers"
        Me.Button22.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Button21
        '
        Me.Button21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button21.Font = New System.Drawing.Font("Calibri", 15.0!)
        Me.Button21.ForeColor = System.Drawing.Color.White
        Me.Button21.Image = CType(resources.GetObject("Button21.Image"), System.Drawing.Image)
        Me.Button21.Location = New System.Drawing.Point(24, 240)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(182, 157)
        Me.Button21.TabIndex = 3
        Me.Button21.Text = " Time && Date"
        Me.Button21.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Button20
        '
        Me.Button20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button20.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.Button20.ForeColor = System.Drawing.Color.White
        Me.Button20.Image = CType(resources.GetObject("Button20.Image"), System.Drawing.Image)
        Me.Button20.Location = New System.Drawing.Point(24, 80)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(182, 162)
        Me.Button20.TabIndex = 2
        Me.Button20.Text = "CoreGUI Diagnostics"
        Me.Button20.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Button19
        '
        Me.Button19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button19.Font = New System.Drawing.Font("Calibri", 15.0!)
        Me.Button19.ForeColor = System.Drawing.Color.White
        Me.Button19.Image = CType(resources.GetObject("Button19.Image"), System.Drawing.Image)
        Me.Button19.Location = New System.Drawing.Point(24, 392)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(690, 62)
        Me.Button19.TabIndex = 1
        '
        'Button18
        '
        Me.Button18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button18.Font = New System.Drawing.Font("Calibri", 15.0!)
        Me.Button18.ForeColor = System.Drawing.Color.White
        Me.Button18.Image = CType(resources.GetObject("Button18.Image"), System.Drawing.Image)
        Me.Button18.Location = New System.Drawing.Point(24, 24)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(690, 62)
        Me.Button18.TabIndex = 0
        '
        'TabPageUpdates
        '
        Me.TabPageUpdates.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TabPageUpdates.Controls.Add(Me.Button28)
        Me.TabPageUpdates.Controls.Add(Me.ProgressBar1)
        Me.TabPageUpdates.Controls.Add(Me.TextBox2)
        Me.TabPageUpdates.Controls.Add(Me.Label10)
        Me.TabPageUpdates.Controls.Add(Me.Label9)
        Me.TabPageUpdates.Controls.Add(Me.Button15)
        Me.TabPageUpdates.ForeColor = System.Drawing.Color.White
        Me.TabPageUpdates.Location = New System.Drawing.Point(4, 22)
        Me.TabPageUpdates.Name = "TabPageUpdates"
        Me.TabPageUpdates.Size = New System.Drawing.Size(738, 475)
        Me.TabPageUpdates.TabIndex = 13
        Me.TabPageUpdates.Text = "Updates"
        '
        'Button28
        '
        Me.Button28.Location = New System.Drawing.Point(624, 8)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(112, 32)
        Me.Button28.TabIndex = 5
        Me.Button28.Text = "Advanced Update Settings"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(8, 432)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(512, 24)
        Me.ProgressBar1.TabIndex = 4
        '
        'TextBox2
        '
        Me.TextBox2.AutoSize = False
        Me.TextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TextBox2.ForeColor = System.Drawing.SystemColors.Info
        Me.TextBox2.Location = New System.Drawing.Point(8, 88)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(712, 320)
        Me.TextBox2.TabIndex = 3
        Me.TextBox2.Text = "Updater logs will appear here."
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.25!)
        Me.Label10.Location = New System.Drawing.Point(16, 56)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(696, 136)
        Me.Label10.TabIndex = 2
        Me.Label10.Text = "Here you can download and install updates for CoreGUI and it's various components" & _
    "."
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.25!)
        Me.Label9.Location = New System.Drawing.Point(16, 16)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(85, 27)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "Updates"
        '
        'Button15
        '
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button15.Location = New System.Drawing.Point(528, 424)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(200, 40)
        Me.Button15.TabIndex = 0
        Me.Button15.Text = "Check for Updates"
        '
        'TabPage11
        '
        Me.TabPage11.Controls.Add(Me.GroupBox6)
        Me.TabPage11.Controls.Add(Me.CheckBox1)
        Me.TabPage11.Controls.Add(Me.Label13)
        Me.TabPage11.Controls.Add(Me.Button29)
        Me.TabPage11.Location = New System.Drawing.Point(4, 22)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Size = New System.Drawing.Size(738, 475)
        Me.TabPage11.TabIndex = 10
        Me.TabPage11.Text = "Advanced"
        '
        'GroupBox6
        '
        Me.GroupBox6.Location = New System.Drawing.Point(8, 368)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(256, 96)
        Me.GroupBox6.TabIndex = 3
        Me.GroupBox6.TabStop = False
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(16, 16)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(176, 32)
        Me.CheckBox1.TabIndex = 2
        Me.CheckBox1.Text = "Always use Advanced Mode"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(416, 368)
        Me.Label13.Name = "Label13"
        Me.Label13.TabIndex = 1
        Me.Label13.Text = "null"
        '
        'Button29
        '
        Me.Button29.Location = New System.Drawing.Point(600, 432)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(128, 40)
        Me.Button29.TabIndex = 0
        Me.Button29.Text = "Save"
        '
        'TabPage13
        '
        Me.TabPage13.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TabPage13.Controls.Add(Me.GroupBox4)
        Me.TabPage13.ForeColor = System.Drawing.Color.White
        Me.TabPage13.Location = New System.Drawing.Point(4, 22)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Size = New System.Drawing.Size(738, 475)
        Me.TabPage13.TabIndex = 12
        Me.TabPage13.Text = "Additional Dependancies"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label5)
        Me.GroupBox4.Controls.Add(Me.PictureBox10)
        Me.GroupBox4.Controls.Add(Me.Button17)
        Me.GroupBox4.Controls.Add(Me.Button16)
        Me.GroupBox4.Location = New System.Drawing.Point(8, 16)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(720, 128)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "CoreGUI Update Utility"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.25!)
        Me.Label5.Location = New System.Drawing.Point(64, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(648, 64)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "The CoreGUI Update Utility is a standalone application required by CoreGUI to ins" & _
    "tall updates. This allows CoreGUI to update it's system components whilst it's ru" & _
    "nning."
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(8, 16)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(64, 64)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox10.TabIndex = 2
        Me.PictureBox10.TabStop = False
        '
        'Button17
        '
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button17.Location = New System.Drawing.Point(400, 80)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(152, 40)
        Me.Button17.TabIndex = 1
        Me.Button17.Text = "Manage"
        '
        'Button16
        '
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button16.Location = New System.Drawing.Point(560, 80)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(152, 40)
        Me.Button16.TabIndex = 0
        Me.Button16.Text = "Install"
        '
        'TabPage9
        '
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(738, 475)
        Me.TabPage9.TabIndex = 8
        Me.TabPage9.Text = "Drivers"
        '
        'TabPage7
        '
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(738, 475)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "Disk/Storage"
        '
        'TabPage5
        '
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(738, 475)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Connectivity"
        '
        'TabPageDiagnostics
        '
        Me.TabPageDiagnostics.Location = New System.Drawing.Point(4, 22)
        Me.TabPageDiagnostics.Name = "TabPageDiagnostics"
        Me.TabPageDiagnostics.Size = New System.Drawing.Size(738, 475)
        Me.TabPageDiagnostics.TabIndex = 11
        Me.TabPageDiagnostics.Text = "Diagnostics"
        '
        'TabPageSecurity
        '
        Me.TabPageSecurity.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.TabPageSecurity.Controls.Add(Me.Label12)
        Me.TabPageSecurity.Controls.Add(Me.Label11)
        Me.TabPageSecurity.Controls.Add(Me.ComboBox1)
        Me.TabPageSecurity.Controls.Add(Me.PictureBox9)
        Me.TabPageSecurity.Controls.Add(Me.PictureBox8)
        Me.TabPageSecurity.Controls.Add(Me.PictureBox7)
        Me.TabPageSecurity.ForeColor = System.Drawing.SystemColors.Control
        Me.TabPageSecurity.Location = New System.Drawing.Point(4, 22)
        Me.TabPageSecurity.Name = "TabPageSecurity"
        Me.TabPageSecurity.Size = New System.Drawing.Size(738, 475)
        Me.TabPageSecurity.TabIndex = 9
        Me.TabPageSecurity.Text = "Security"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.25!)
        Me.Label12.Location = New System.Drawing.Point(8, 8)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(117, 22)
        Me.Label12.TabIndex = 5
        Me.Label12.Text = "AV to Manage:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.25!)
        Me.Label11.Location = New System.Drawing.Point(296, 336)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(266, 27)
        Me.Label11.TabIndex = 4
        Me.Label11.Text = "Select a product to continue"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.ForeColor = System.Drawing.SystemColors.Menu
        Me.ComboBox1.Items.AddRange(New Object() {"None"})
        Me.ComboBox1.Location = New System.Drawing.Point(128, 8)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(520, 21)
        Me.ComboBox1.TabIndex = 3
        '
        'PictureBox9
        '
        Me.PictureBox9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(308, 111)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(243, 213)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox9.TabIndex = 2
        Me.PictureBox9.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.PictureBox8.Location = New System.Drawing.Point(-9, 40)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(226, 448)
        Me.PictureBox8.TabIndex = 1
        Me.PictureBox8.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.PictureBox7.Location = New System.Drawing.Point(-4, -17)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(784, 59)
        Me.PictureBox7.TabIndex = 0
        Me.PictureBox7.TabStop = False
        '
        'TabPage8
        '
        Me.TabPage8.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(738, 475)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "Dock"
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TabPage6.Controls.Add(Me.GroupBox5)
        Me.TabPage6.ForeColor = System.Drawing.Color.White
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(738, 475)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Display"
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.GroupBox5.Controls.Add(Me.Label14)
        Me.GroupBox5.Controls.Add(Me.PictureBox11)
        Me.GroupBox5.Location = New System.Drawing.Point(152, 24)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(400, 200)
        Me.GroupBox5.TabIndex = 0
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "{detdisplay}"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Black
        Me.Label14.Font = New System.Drawing.Font("Calibri", 15.0!)
        Me.Label14.Location = New System.Drawing.Point(168, 80)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(79, 28)
        Me.Label14.TabIndex = 1
        Me.Label14.Text = "800x600"
        '
        'PictureBox11
        '
        Me.PictureBox11.BackColor = System.Drawing.Color.Black
        Me.PictureBox11.Image = CType(resources.GetObject("PictureBox11.Image"), System.Drawing.Image)
        Me.PictureBox11.Location = New System.Drawing.Point(72, 16)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(288, 176)
        Me.PictureBox11.TabIndex = 0
        Me.PictureBox11.TabStop = False
        '
        'TabPageAbout
        '
        Me.TabPageAbout.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TabPageAbout.Controls.Add(Me.Label8)
        Me.TabPageAbout.Controls.Add(Me.PictureBox2)
        Me.TabPageAbout.Controls.Add(Me.Label2)
        Me.TabPageAbout.Controls.Add(Me.Label1)
        Me.TabPageAbout.Controls.Add(Me.GroupBox3)
        Me.TabPageAbout.Controls.Add(Me.GroupBox2)
        Me.TabPageAbout.Controls.Add(Me.GroupBox1)
        Me.TabPageAbout.Controls.Add(Me.branchversion)
        Me.TabPageAbout.Controls.Add(Me.produinfo)
        Me.TabPageAbout.Controls.Add(Me.PictureBox6)
        Me.TabPageAbout.ForeColor = System.Drawing.Color.White
        Me.TabPageAbout.Location = New System.Drawing.Point(4, 22)
        Me.TabPageAbout.Name = "TabPageAbout"
        Me.TabPageAbout.Size = New System.Drawing.Size(738, 475)
        Me.TabPageAbout.TabIndex = 2
        Me.TabPageAbout.Text = "About"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label8.Location = New System.Drawing.Point(560, 112)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(164, 20)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "Product Information / About"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(554, 42)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(210, 70)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 8
        Me.PictureBox2.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.Label2.Location = New System.Drawing.Point(136, 120)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(127, 23)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "All rights reserved"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.Label1.Location = New System.Drawing.Point(133, 99)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(238, 23)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Contoso platform © 2018-2022"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.opacstat)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.TrackBar1)
        Me.GroupBox3.Controls.Add(Me.PictureBox1)
        Me.GroupBox3.Location = New System.Drawing.Point(378, 204)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(351, 101)
        Me.GroupBox3.TabIndex = 5
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "App Transparency"
        '
        'opacstat
        '
        Me.opacstat.AutoSize = True
        Me.opacstat.Font = New System.Drawing.Font("Calibri", 16.0!)
        Me.opacstat.Location = New System.Drawing.Point(280, 11)
        Me.opacstat.Name = "opacstat"
        Me.opacstat.Size = New System.Drawing.Size(62, 30)
        Me.opacstat.TabIndex = 4
        Me.opacstat.Text = "95.8%"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label4.Location = New System.Drawing.Point(44, 35)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(177, 20)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "of CoreGUI based applications."
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label3.Location = New System.Drawing.Point(44, 15)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(220, 20)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Adjust the slider to change the opacity"
        '
        'TrackBar1
        '
        Me.TrackBar1.Location = New System.Drawing.Point(206, 48)
        Me.TrackBar1.Maximum = 1000
        Me.TrackBar1.Minimum = 250
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(141, 45)
        Me.TrackBar1.TabIndex = 1
        Me.TrackBar1.Value = 1000
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(6, 19)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Button1)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.PictureBox3)
        Me.GroupBox2.Location = New System.Drawing.Point(378, 311)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(351, 146)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Automatic Startup Installation"
        '
        'Button1
        '
        Me.Button1.Enabled = False
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(160, 96)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(184, 40)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Install/Uninstall CoreGUI"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Calibri", 10.5!)
        Me.Label6.Location = New System.Drawing.Point(48, 24)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(296, 32)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "You can install CoreGUI just for you or for all users to automaticlaly load at lo" & _
    "gin."
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(6, 19)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox3.TabIndex = 0
        Me.PictureBox3.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.PictureBox4)
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 311)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(366, 146)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Updates"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Calibri", 10.5!)
        Me.Label7.Location = New System.Drawing.Point(49, 23)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(311, 49)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "Here you can use the following tools to update your installation of CoreGUI"
        '
        'PictureBox4
        '
        Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(14, 22)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox4.TabIndex = 2
        Me.PictureBox4.TabStop = False
        '
        'Button3
        '
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Location = New System.Drawing.Point(200, 96)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(160, 40)
        Me.Button3.TabIndex = 1
        Me.Button3.Text = "Legacy Manual Updater"
        '
        'Button2
        '
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Location = New System.Drawing.Point(8, 96)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(184, 40)
        Me.Button2.TabIndex = 0
        Me.Button2.Text = "Automatic Updates"
        '
        'branchversion
        '
        Me.branchversion.AutoSize = True
        Me.branchversion.Font = New System.Drawing.Font("Calibri", 18.0!)
        Me.branchversion.Location = New System.Drawing.Point(134, 54)
        Me.branchversion.Name = "branchversion"
        Me.branchversion.Size = New System.Drawing.Size(178, 33)
        Me.branchversion.TabIndex = 2
        Me.branchversion.Text = "unknown branch"
        '
        'produinfo
        '
        Me.produinfo.AutoSize = True
        Me.produinfo.Font = New System.Drawing.Font("Calibri", 20.0!, System.Drawing.FontStyle.Bold)
        Me.produinfo.Location = New System.Drawing.Point(132, 17)
        Me.produinfo.Name = "produinfo"
        Me.produinfo.Size = New System.Drawing.Size(339, 36)
        Me.produinfo.TabIndex = 1
        Me.produinfo.Text = "CoreGUI-Enterprise Backport"
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PictureBox6.BackgroundImage = CType(resources.GetObject("PictureBox6.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox6.Location = New System.Drawing.Point(7, 17)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(120, 120)
        Me.PictureBox6.TabIndex = 0
        Me.PictureBox6.TabStop = False
        '
        'TabPageSpecs
        '
        Me.TabPageSpecs.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TabPageSpecs.Controls.Add(Me.Button14)
        Me.TabPageSpecs.Controls.Add(Me.PictureBox5)
        Me.TabPageSpecs.Controls.Add(Me.TextBox1)
        Me.TabPageSpecs.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.TabPageSpecs.ForeColor = System.Drawing.Color.White
        Me.TabPageSpecs.Location = New System.Drawing.Point(4, 22)
        Me.TabPageSpecs.Name = "TabPageSpecs"
        Me.TabPageSpecs.Size = New System.Drawing.Size(738, 475)
        Me.TabPageSpecs.TabIndex = 3
        Me.TabPageSpecs.Text = "Specs"
        '
        'Button14
        '
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button14.Location = New System.Drawing.Point(560, 8)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(168, 64)
        Me.Button14.TabIndex = 0
        Me.Button14.Text = "Get Specs"
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(8, 8)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(736, 80)
        Me.PictureBox5.TabIndex = 2
        Me.PictureBox5.TabStop = False
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TextBox1.Font = New System.Drawing.Font("Consolas", 12.0!)
        Me.TextBox1.ForeColor = System.Drawing.Color.White
        Me.TextBox1.Location = New System.Drawing.Point(0, 88)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(736, 384)
        Me.TextBox1.TabIndex = 1
        Me.TextBox1.Text = "Push 'Get Specs' to continue"
        '
        'TabPage15
        '
        Me.TabPage15.Location = New System.Drawing.Point(4, 22)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Size = New System.Drawing.Size(738, 475)
        Me.TabPage15.TabIndex = 14
        Me.TabPage15.Text = "Windows Activation"
        '
        'CoreSettings
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(746, 501)
        Me.Controls.Add(Me.TabControl1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.MaximumSize = New System.Drawing.Size(762, 540)
        Me.MinimumSize = New System.Drawing.Size(762, 540)
        Me.Name = "CoreSettings"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CoreSettings"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPageMainMenu.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPageUpdates.ResumeLayout(False)
        Me.TabPage11.ResumeLayout(False)
        Me.TabPage13.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.TabPageSecurity.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.TabPageAbout.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.TabPageSpecs.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
