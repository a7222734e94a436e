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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PParent = New System.Windows.Forms.Panel()
        Me.PStep6 = New System.Windows.Forms.Panel()
        Me.PStep6CB1 = New System.Windows.Forms.CheckBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.PStep6BtnKeluar = New System.Windows.Forms.Button()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.PStep5 = New System.Windows.Forms.Panel()
        Me.PStep5PB1 = New System.Windows.Forms.ProgressBar()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.PStep4 = New System.Windows.Forms.Panel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.PStep4BtnLaksanakan = New System.Windows.Forms.Button()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.PStep3 = New System.Windows.Forms.Panel()
        Me.PStep3Txt1 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.BtnNext3 = New System.Windows.Forms.Button()
        Me.PStep2 = New System.Windows.Forms.Panel()
        Me.PStep2_InternetConnection = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.PStep2Txt1 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.PStep1 = New System.Windows.Forms.Panel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.PStep1RB1 = New System.Windows.Forms.RadioButton()
        Me.PStep1LL1 = New System.Windows.Forms.LinkLabel()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.BtnNext1 = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PStep0 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.BtnNext0 = New System.Windows.Forms.Button()
        Me.PStep2_Tmr1 = New System.Windows.Forms.Timer(Me.components)
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.PStep5_Tmr1 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.PParent.SuspendLayout()
        Me.PStep6.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.PStep5.SuspendLayout()
        Me.PStep4.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.PStep3.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.PStep2.SuspendLayout()
        Me.PStep1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.PStep0.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(157, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(59, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "app setup"
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(168, 28)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(143, 25)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Selamat datang"
        '
        'PictureBox3
        '
        Me.PictureBox3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBox3.Image = My.Resources.Resources._lightgrey1__Bravanix_Dua_Alnolix_Academy_Logo___caldabex__remake
        Me.PictureBox3.Location = New System.Drawing.Point(130, 160)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(70, 37)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 2
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBox2.Image = My.Resources.Resources.rentevex_SAS_logo
        Me.PictureBox2.Location = New System.Drawing.Point(139, 87)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(40, 37)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 2
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.rentevexwares_LOGO_1
        Me.PictureBox1.Location = New System.Drawing.Point(36, 14)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(114, 21)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(188, 95)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(267, 17)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "rentevex - SAS (School Announcer System)"
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.Label4.Location = New System.Drawing.Point(86, 170)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(38, 13)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "untuk"
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(206, 170)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(186, 17)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "Bravanix Dua Adventist Academy"
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.Label6.Location = New System.Drawing.Point(23, 99)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(107, 13)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "dalam setup wizard"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(518, 42)
        Me.Panel1.TabIndex = 3
        '
        'PParent
        '
        Me.PParent.Controls.Add(Me.PStep6)
        Me.PParent.Controls.Add(Me.PStep5)
        Me.PParent.Controls.Add(Me.PStep4)
        Me.PParent.Controls.Add(Me.PStep3)
        Me.PParent.Controls.Add(Me.PStep2)
        Me.PParent.Controls.Add(Me.PStep1)
        Me.PParent.Controls.Add(Me.PStep0)
        Me.PParent.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PParent.Location = New System.Drawing.Point(0, 42)
        Me.PParent.Name = "PParent"
        Me.PParent.Size = New System.Drawing.Size(518, 416)
        Me.PParent.TabIndex = 4
        '
        'PStep6
        '
        Me.PStep6.Controls.Add(Me.PStep6CB1)
        Me.PStep6.Controls.Add(Me.Panel2)
        Me.PStep6.Controls.Add(Me.Label20)
        Me.PStep6.Controls.Add(Me.Label18)
        Me.PStep6.Location = New System.Drawing.Point(160, 3)
        Me.PStep6.Name = "PStep6"
        Me.PStep6.Size = New System.Drawing.Size(478, 279)
        Me.PStep6.TabIndex = 5
        Me.PStep6.Visible = False
        '
        'PStep6CB1
        '
        Me.PStep6CB1.AutoSize = True
        Me.PStep6CB1.Checked = True
        Me.PStep6CB1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.PStep6CB1.Location = New System.Drawing.Point(30, 152)
        Me.PStep6CB1.Name = "PStep6CB1"
        Me.PStep6CB1.Size = New System.Drawing.Size(335, 17)
        Me.PStep6CB1.TabIndex = 12
        Me.PStep6CB1.Text = "Mulaikan program ""rentevex SAS (School Announcer System)"""
        Me.PStep6CB1.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.Panel2.Controls.Add(Me.PStep6BtnKeluar)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 222)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(478, 57)
        Me.Panel2.TabIndex = 11
        '
        'PStep6BtnKeluar
        '
        Me.PStep6BtnKeluar.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.PStep6BtnKeluar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PStep6BtnKeluar.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PStep6BtnKeluar.Location = New System.Drawing.Point(337, 13)
        Me.PStep6BtnKeluar.Name = "PStep6BtnKeluar"
        Me.PStep6BtnKeluar.Size = New System.Drawing.Size(114, 31)
        Me.PStep6BtnKeluar.TabIndex = 0
        Me.PStep6BtnKeluar.Text = "Keluar"
        Me.PStep6BtnKeluar.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label20.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.Label20.Location = New System.Drawing.Point(25, 54)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(432, 85)
        Me.Label20.TabIndex = 10
        Me.Label20.Text = "Proses pengunduhan dan penginstallan telah selesai, Anda dapat keluar dari aplika" & _
            "si ini." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Terima kasih telah " & _
            "menggunakan software kami." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Jika ada pertany" & _
            "aan dan kendala, hubungi kami kembali."
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(23, 21)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(75, 25)
        Me.Label18.TabIndex = 8
        Me.Label18.Text = "Selesai!"
        '
        'PStep5
        '
        Me.PStep5.Controls.Add(Me.PStep5PB1)
        Me.PStep5.Controls.Add(Me.Label16)
        Me.PStep5.Controls.Add(Me.Label17)
        Me.PStep5.Location = New System.Drawing.Point(114, 11)
        Me.PStep5.Name = "PStep5"
        Me.PStep5.Size = New System.Drawing.Size(478, 279)
        Me.PStep5.TabIndex = 5
        Me.PStep5.Visible = False
        '
        'PStep5PB1
        '
        Me.PStep5PB1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PStep5PB1.Location = New System.Drawing.Point(28, 90)
        Me.PStep5PB1.Name = "PStep5PB1"
        Me.PStep5PB1.Size = New System.Drawing.Size(424, 16)
        Me.PStep5PB1.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        Me.PStep5PB1.TabIndex = 9
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(23, 21)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(119, 25)
        Me.Label16.TabIndex = 8
        Me.Label16.Text = "On the way..."
        '
        'Label17
        '
        Me.Label17.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label17.BackColor = System.Drawing.Color.Maroon
        Me.Label17.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(27, 53)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(418, 28)
        Me.Label17.TabIndex = 1
        Me.Label17.Text = "Pastikan internet tidak terputus disaat proses unduh dan install."
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PStep4
        '
        Me.PStep4.Controls.Add(Me.Label13)
        Me.PStep4.Controls.Add(Me.Panel6)
        Me.PStep4.Controls.Add(Me.Label15)
        Me.PStep4.Controls.Add(Me.Label14)
        Me.PStep4.Location = New System.Drawing.Point(67, 24)
        Me.PStep4.Name = "PStep4"
        Me.PStep4.Size = New System.Drawing.Size(478, 279)
        Me.PStep4.TabIndex = 5
        Me.PStep4.Visible = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(23, 21)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(295, 25)
        Me.Label13.TabIndex = 8
        Me.Label13.Text = "Siap untuk di unduh dan di install"
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.Panel6.Controls.Add(Me.PStep4BtnLaksanakan)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel6.Location = New System.Drawing.Point(0, 222)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(478, 57)
        Me.Panel6.TabIndex = 4
        '
        'PStep4BtnLaksanakan
        '
        Me.PStep4BtnLaksanakan.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.PStep4BtnLaksanakan.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PStep4BtnLaksanakan.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PStep4BtnLaksanakan.Location = New System.Drawing.Point(337, 13)
        Me.PStep4BtnLaksanakan.Name = "PStep4BtnLaksanakan"
        Me.PStep4BtnLaksanakan.Size = New System.Drawing.Size(114, 31)
        Me.PStep4BtnLaksanakan.TabIndex = 0
        Me.PStep4BtnLaksanakan.Text = "Laksanakan"
        Me.PStep4BtnLaksanakan.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label15.BackColor = System.Drawing.Color.Maroon
        Me.Label15.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(26, 85)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(418, 28)
        Me.Label15.TabIndex = 1
        Me.Label15.Text = "Pastikan internet tidak terputus disaat proses unduh dan install."
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label14.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.Label14.Location = New System.Drawing.Point(26, 51)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(427, 27)
        Me.Label14.TabIndex = 1
        Me.Label14.Text = "Aplikasi akan diunduh lalu diinstal secara otomatis. Tekan tombol laksanakan untu" & _
            "k lanjut ke proses pengunduhan dan penginstalan." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'PStep3
        '
        Me.PStep3.Controls.Add(Me.PStep3Txt1)
        Me.PStep3.Controls.Add(Me.Label10)
        Me.PStep3.Controls.Add(Me.Panel5)
        Me.PStep3.Location = New System.Drawing.Point(58, 34)
        Me.PStep3.Name = "PStep3"
        Me.PStep3.Size = New System.Drawing.Size(478, 279)
        Me.PStep3.TabIndex = 5
        Me.PStep3.Visible = False
        '
        'PStep3Txt1
        '
        Me.PStep3Txt1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PStep3Txt1.BackColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.PStep3Txt1.Font = New System.Drawing.Font("Segoe UI", 15.0!)
        Me.PStep3Txt1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PStep3Txt1.Location = New System.Drawing.Point(21, 51)
        Me.PStep3Txt1.Name = "PStep3Txt1"
        Me.PStep3Txt1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9679)
        Me.PStep3Txt1.Size = New System.Drawing.Size(436, 34)
        Me.PStep3Txt1.TabIndex = 10
        Me.PStep3Txt1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(23, 21)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(193, 25)
        Me.Label10.TabIndex = 8
        Me.Label10.Text = "Masukkan kode akses"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.Panel5.Controls.Add(Me.BtnNext3)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel5.Location = New System.Drawing.Point(0, 222)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(478, 57)
        Me.Panel5.TabIndex = 4
        '
        'BtnNext3
        '
        Me.BtnNext3.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.BtnNext3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnNext3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnNext3.Location = New System.Drawing.Point(337, 13)
        Me.BtnNext3.Name = "BtnNext3"
        Me.BtnNext3.Size = New System.Drawing.Size(114, 31)
        Me.BtnNext3.TabIndex = 0
        Me.BtnNext3.Text = "Lanjut"
        Me.BtnNext3.UseVisualStyleBackColor = True
        '
        'PStep2
        '
        Me.PStep2.Controls.Add(Me.PStep2_InternetConnection)
        Me.PStep2.Controls.Add(Me.ProgressBar1)
        Me.PStep2.Controls.Add(Me.PStep2Txt1)
        Me.PStep2.Controls.Add(Me.Label9)
        Me.PStep2.Controls.Add(Me.Label12)
        Me.PStep2.Location = New System.Drawing.Point(43, 50)
        Me.PStep2.Name = "PStep2"
        Me.PStep2.Size = New System.Drawing.Size(448, 279)
        Me.PStep2.TabIndex = 5
        Me.PStep2.Visible = False
        '
        'PStep2_InternetConnection
        '
        Me.PStep2_InternetConnection.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PStep2_InternetConnection.BackColor = System.Drawing.Color.Maroon
        Me.PStep2_InternetConnection.Location = New System.Drawing.Point(24, 225)
        Me.PStep2_InternetConnection.Name = "PStep2_InternetConnection"
        Me.PStep2_InternetConnection.Size = New System.Drawing.Size(400, 22)
        Me.PStep2_InternetConnection.TabIndex = 11
        Me.PStep2_InternetConnection.Text = "Internet Connection"
        Me.PStep2_InternetConnection.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgressBar1.Location = New System.Drawing.Point(25, 207)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(398, 15)
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        Me.ProgressBar1.TabIndex = 10
        '
        'PStep2Txt1
        '
        Me.PStep2Txt1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PStep2Txt1.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.PStep2Txt1.Font = New System.Drawing.Font("Segoe UI", 15.0!)
        Me.PStep2Txt1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PStep2Txt1.Location = New System.Drawing.Point(24, 93)
        Me.PStep2Txt1.Multiline = True
        Me.PStep2Txt1.Name = "PStep2Txt1"
        Me.PStep2Txt1.ReadOnly = True
        Me.PStep2Txt1.Size = New System.Drawing.Size(399, 102)
        Me.PStep2Txt1.TabIndex = 9
        Me.PStep2Txt1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(23, 21)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(167, 25)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = "Registering Access"
        '
        'Label12
        '
        Me.Label12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.Label12.Location = New System.Drawing.Point(26, 52)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(402, 27)
        Me.Label12.TabIndex = 1
        Me.Label12.Text = "Mohon untuk menghubungkan komputer dengan internet, lalu berikan kode dibawah ini" & _
            " kepada pihak nordedor."
        '
        'PStep1
        '
        Me.PStep1.Controls.Add(Me.Label11)
        Me.PStep1.Controls.Add(Me.RadioButton2)
        Me.PStep1.Controls.Add(Me.PStep1RB1)
        Me.PStep1.Controls.Add(Me.PStep1LL1)
        Me.PStep1.Controls.Add(Me.WebBrowser1)
        Me.PStep1.Controls.Add(Me.Panel4)
        Me.PStep1.Controls.Add(Me.Label7)
        Me.PStep1.Controls.Add(Me.Label8)
        Me.PStep1.Location = New System.Drawing.Point(31, 63)
        Me.PStep1.Name = "PStep1"
        Me.PStep1.Size = New System.Drawing.Size(478, 279)
        Me.PStep1.TabIndex = 5
        Me.PStep1.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(23, 21)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(317, 25)
        Me.Label11.TabIndex = 8
        Me.Label11.Text = "End-User License Agreement (EULA)"
        '
        'RadioButton2
        '
        Me.RadioButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Checked = True
        Me.RadioButton2.Location = New System.Drawing.Point(33, 189)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(155, 17)
        Me.RadioButton2.TabIndex = 7
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "S&aya tidak menyetujuinya"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'PStep1RB1
        '
        Me.PStep1RB1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PStep1RB1.AutoSize = True
        Me.PStep1RB1.Location = New System.Drawing.Point(33, 169)
        Me.PStep1RB1.Name = "PStep1RB1"
        Me.PStep1RB1.Size = New System.Drawing.Size(126, 17)
        Me.PStep1RB1.TabIndex = 7
        Me.PStep1RB1.Text = "&Saya menyetujuinya"
        Me.PStep1RB1.UseVisualStyleBackColor = True
        '
        'PStep1LL1
        '
        Me.PStep1LL1.ActiveLinkColor = System.Drawing.Color.White
        Me.PStep1LL1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PStep1LL1.AutoSize = True
        Me.PStep1LL1.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.PStep1LL1.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.PStep1LL1.LinkColor = System.Drawing.Color.DodgerBlue
        Me.PStep1LL1.Location = New System.Drawing.Point(371, 145)
        Me.PStep1LL1.Name = "PStep1LL1"
        Me.PStep1LL1.Size = New System.Drawing.Size(58, 13)
        Me.PStep1LL1.TabIndex = 6
        Me.PStep1LL1.TabStop = True
        Me.PStep1LL1.Text = "di link ini."
        Me.PStep1LL1.VisitedLinkColor = System.Drawing.Color.DodgerBlue
        '
        'WebBrowser1
        '
        Me.WebBrowser1.AllowNavigation = False
        Me.WebBrowser1.AllowWebBrowserDrop = False
        Me.WebBrowser1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WebBrowser1.IsWebBrowserContextMenuEnabled = False
        Me.WebBrowser1.Location = New System.Drawing.Point(27, 90)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScriptErrorsSuppressed = True
        Me.WebBrowser1.Size = New System.Drawing.Size(431, 48)
        Me.WebBrowser1.TabIndex = 5
        Me.WebBrowser1.WebBrowserShortcutsEnabled = False
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.Panel4.Controls.Add(Me.BtnNext1)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel4.Location = New System.Drawing.Point(0, 222)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(478, 57)
        Me.Panel4.TabIndex = 4
        '
        'BtnNext1
        '
        Me.BtnNext1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.BtnNext1.Enabled = False
        Me.BtnNext1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnNext1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnNext1.Location = New System.Drawing.Point(337, 13)
        Me.BtnNext1.Name = "BtnNext1"
        Me.BtnNext1.Size = New System.Drawing.Size(114, 31)
        Me.BtnNext1.TabIndex = 0
        Me.BtnNext1.Text = "Lanjut"
        Me.BtnNext1.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.Label7.Location = New System.Drawing.Point(26, 145)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(432, 27)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "Berikut adalah versi offline, Perjanjian Lisensi terbaru dapat dilihat"
        '
        'Label8
        '
        Me.Label8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.Label8.Location = New System.Drawing.Point(26, 52)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(432, 27)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "Silakan baca Perjanjian Lisensi berikut. Anda harus menerima ketentuan perjanjian" & _
            " ini sebelum melanjutkan instalasi."
        '
        'PStep0
        '
        Me.PStep0.Controls.Add(Me.Panel3)
        Me.PStep0.Controls.Add(Me.PictureBox3)
        Me.PStep0.Controls.Add(Me.PictureBox2)
        Me.PStep0.Controls.Add(Me.Label5)
        Me.PStep0.Controls.Add(Me.Label6)
        Me.PStep0.Controls.Add(Me.Label4)
        Me.PStep0.Controls.Add(Me.Label3)
        Me.PStep0.Controls.Add(Me.Label2)
        Me.PStep0.Location = New System.Drawing.Point(12, 76)
        Me.PStep0.Name = "PStep0"
        Me.PStep0.Size = New System.Drawing.Size(478, 279)
        Me.PStep0.TabIndex = 5
        Me.PStep0.Visible = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.Panel3.Controls.Add(Me.BtnNext0)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(0, 222)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(478, 57)
        Me.Panel3.TabIndex = 4
        '
        'BtnNext0
        '
        Me.BtnNext0.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.BtnNext0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnNext0.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnNext0.Location = New System.Drawing.Point(337, 13)
        Me.BtnNext0.Name = "BtnNext0"
        Me.BtnNext0.Size = New System.Drawing.Size(114, 31)
        Me.BtnNext0.TabIndex = 0
        Me.BtnNext0.Text = "Lanjut"
        Me.BtnNext0.UseVisualStyleBackColor = True
        '
        'PStep2_Tmr1
        '
        Me.PStep2_Tmr1.Interval = 2000
        '
        'BackgroundWorker1
        '
        Me.BackgroundWorker1.WorkerReportsProgress = True
        '
        'PStep5_Tmr1
        '
        Me.PStep5_Tmr1.Interval = 1000
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(518, 458)
        Me.Controls.Add(Me.PParent)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(524, 487)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(524, 487)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "rentevex - app setup"
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.PParent.ResumeLayout(False)
        Me.PStep6.ResumeLayout(False)
        Me.PStep6.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.PStep5.ResumeLayout(False)
        Me.PStep5.PerformLayout()
        Me.PStep4.ResumeLayout(False)
        Me.PStep4.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.PStep3.ResumeLayout(False)
        Me.PStep3.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.PStep2.ResumeLayout(False)
        Me.PStep2.PerformLayout()
        Me.PStep1.ResumeLayout(False)
        Me.PStep1.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.PStep0.ResumeLayout(False)
        Me.PStep0.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PParent As System.Windows.Forms.Panel
    Friend WithEvents PStep0 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents BtnNext0 As System.Windows.Forms.Button
    Friend WithEvents PStep1 As System.Windows.Forms.Panel
    Friend WithEvents PStep1LL1 As System.Windows.Forms.LinkLabel
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents BtnNext1 As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents PStep1RB1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents PStep2 As System.Windows.Forms.Panel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents PStep2Txt1 As System.Windows.Forms.TextBox
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents PStep2_InternetConnection As System.Windows.Forms.Label
    Friend WithEvents PStep2_Tmr1 As System.Windows.Forms.Timer
    Friend WithEvents PStep3 As System.Windows.Forms.Panel
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents BtnNext3 As System.Windows.Forms.Button
    Friend WithEvents PStep3Txt1 As System.Windows.Forms.TextBox
    Friend WithEvents PStep4 As System.Windows.Forms.Panel
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents PStep4BtnLaksanakan As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents PStep5_Tmr1 As System.Windows.Forms.Timer
    Friend WithEvents PStep6 As System.Windows.Forms.Panel
    Friend WithEvents PStep6CB1 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents PStep6BtnKeluar As System.Windows.Forms.Button
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents PStep5 As System.Windows.Forms.Panel
    Friend WithEvents PStep5PB1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
End Class
