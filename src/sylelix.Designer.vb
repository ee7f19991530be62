<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class sylelix
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(sylelix))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.GroupBox22 = New System.Windows.Forms.GroupBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.GroupBox21 = New System.Windows.Forms.GroupBox()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.GroupBox20 = New System.Windows.Forms.GroupBox()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.GroupBox28 = New System.Windows.Forms.GroupBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.GroupBox27 = New System.Windows.Forms.GroupBox()
        Me.Button35 = New System.Windows.Forms.Button()
        Me.Button34 = New System.Windows.Forms.Button()
        Me.GroupBox26 = New System.Windows.Forms.GroupBox()
        Me.Button33 = New System.Windows.Forms.Button()
        Me.GroupBox25 = New System.Windows.Forms.GroupBox()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.GroupBox24 = New System.Windows.Forms.GroupBox()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.GroupBox23 = New System.Windows.Forms.GroupBox()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.Barra1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.SalirExitAplicasionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalirExitAplicasionToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MinimizarAplicasionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MinimizarAplicasionToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalirToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MinimizarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripSplitButton5 = New System.Windows.Forms.ToolStripSplitButton()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.EspañolSpanisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InglesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.ToolStripSplitButton1 = New System.Windows.Forms.ToolStripSplitButton()
        Me.SALIRToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSplitButton2 = New System.Windows.Forms.ToolStripSplitButton()
        Me.ToolStripSplitButton3 = New System.Windows.Forms.ToolStripSplitButton()
        Me.ToolStripSplitButton4 = New System.Windows.Forms.ToolStripSplitButton()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox28.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox27.SuspendLayout()
        Me.GroupBox26.SuspendLayout()
        Me.GroupBox25.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label1.Location = New System.Drawing.Point(238, 560)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(170, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "©DorteZa. All Rights Reserved©"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Location = New System.Drawing.Point(21, 133)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(388, 422)
        Me.TabControl1.TabIndex = 20
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Transparent
        Me.TabPage1.BackgroundImage = Global.Decrypter_Online_Version_Redusida_FOR_Calletia.My.Resources.Resources.negro
        Me.TabPage1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(380, 396)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Crypo.com"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.PictureBox1)
        Me.GroupBox1.Controls.Add(Me.Button10)
        Me.GroupBox1.Controls.Add(Me.Button9)
        Me.GroupBox1.Controls.Add(Me.Button8)
        Me.GroupBox1.Controls.Add(Me.Button7)
        Me.GroupBox1.Controls.Add(Me.Button6)
        Me.GroupBox1.Controls.Add(Me.Button5)
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Red
        Me.GroupBox1.Location = New System.Drawing.Point(8, 5)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(365, 384)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Crypo.com"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.Decrypter_Online_Version_Redusida_FOR_Calletia.My.Resources.Resources.crypo
        Me.PictureBox1.Location = New System.Drawing.Point(6, 17)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(353, 67)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 39
        Me.PictureBox1.TabStop = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.Transparent
        Me.Button10.BackgroundImage = CType(resources.GetObject("Button10.BackgroundImage"), System.Drawing.Image)
        Me.Button10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button10.ForeColor = System.Drawing.Color.Red
        Me.Button10.Location = New System.Drawing.Point(46, 329)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(271, 20)
        Me.Button10.TabIndex = 38
        Me.Button10.Text = "Multibit cifrado"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.Transparent
        Me.Button9.BackgroundImage = CType(resources.GetObject("Button9.BackgroundImage"), System.Drawing.Image)
        Me.Button9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button9.ForeColor = System.Drawing.Color.Red
        Me.Button9.Location = New System.Drawing.Point(46, 303)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(271, 20)
        Me.Button9.TabIndex = 37
        Me.Button9.Text = "Cifrar mensajes/Descifrar mensajes en línea +"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.Transparent
        Me.Button8.BackgroundImage = CType(resources.GetObject("Button8.BackgroundImage"), System.Drawing.Image)
        Me.Button8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button8.ForeColor = System.Drawing.Color.Red
        Me.Button8.Location = New System.Drawing.Point(46, 277)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(271, 20)
        Me.Button8.TabIndex = 36
        Me.Button8.Text = "Cifrar mensajes/Descifrar mensajes en línea"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.Transparent
        Me.Button7.BackgroundImage = CType(resources.GetObject("Button7.BackgroundImage"), System.Drawing.Image)
        Me.Button7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button7.ForeColor = System.Drawing.Color.Red
        Me.Button7.Location = New System.Drawing.Point(46, 251)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(271, 20)
        Me.Button7.TabIndex = 35
        Me.Button7.Text = "ASCII para codificar y decodificar"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Transparent
        Me.Button6.BackgroundImage = CType(resources.GetObject("Button6.BackgroundImage"), System.Drawing.Image)
        Me.Button6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button6.ForeColor = System.Drawing.Color.Red
        Me.Button6.Location = New System.Drawing.Point(46, 225)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(271, 20)
        Me.Button6.TabIndex = 34
        Me.Button6.Text = "Mega-Contraseña Generador"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Transparent
        Me.Button5.BackgroundImage = CType(resources.GetObject("Button5.BackgroundImage"), System.Drawing.Image)
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button5.ForeColor = System.Drawing.Color.Red
        Me.Button5.Location = New System.Drawing.Point(46, 199)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(271, 20)
        Me.Button5.TabIndex = 33
        Me.Button5.Text = "Contraseña Generador"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Transparent
        Me.Button4.BackgroundImage = CType(resources.GetObject("Button4.BackgroundImage"), System.Drawing.Image)
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button4.ForeColor = System.Drawing.Color.Red
        Me.Button4.Location = New System.Drawing.Point(46, 173)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(271, 20)
        Me.Button4.TabIndex = 32
        Me.Button4.Text = "One'Pass generador"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Transparent
        Me.Button3.BackgroundImage = CType(resources.GetObject("Button3.BackgroundImage"), System.Drawing.Image)
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button3.ForeColor = System.Drawing.Color.Red
        Me.Button3.Location = New System.Drawing.Point(46, 147)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(271, 20)
        Me.Button3.TabIndex = 31
        Me.Button3.Text = "Generador de hash"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Transparent
        Me.Button2.BackgroundImage = CType(resources.GetObject("Button2.BackgroundImage"), System.Drawing.Image)
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button2.ForeColor = System.Drawing.Color.Red
        Me.Button2.Location = New System.Drawing.Point(46, 121)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(271, 20)
        Me.Button2.TabIndex = 30
        Me.Button2.Text = "Ocultar enlace URL y dirección de correo electrónico"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Transparent
        Me.Button1.BackgroundImage = CType(resources.GetObject("Button1.BackgroundImage"), System.Drawing.Image)
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.ForeColor = System.Drawing.Color.Red
        Me.Button1.Location = New System.Drawing.Point(46, 95)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(271, 20)
        Me.Button1.TabIndex = 29
        Me.Button1.Text = "JavaScript/cifrar o descifrar el código fuente"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.Black
        Me.TabPage2.BackgroundImage = Global.Decrypter_Online_Version_Redusida_FOR_Calletia.My.Resources.Resources.negro
        Me.TabPage2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage2.Controls.Add(Me.GroupBox17)
        Me.TabPage2.Controls.Add(Me.GroupBox10)
        Me.TabPage2.Controls.Add(Me.GroupBox12)
        Me.TabPage2.Controls.Add(Me.GroupBox13)
        Me.TabPage2.Controls.Add(Me.GroupBox15)
        Me.TabPage2.Controls.Add(Me.GroupBox16)
        Me.TabPage2.Controls.Add(Me.GroupBox3)
        Me.TabPage2.Controls.Add(Me.GroupBox14)
        Me.TabPage2.Controls.Add(Me.GroupBox4)
        Me.TabPage2.Controls.Add(Me.GroupBox11)
        Me.TabPage2.Controls.Add(Me.GroupBox6)
        Me.TabPage2.Controls.Add(Me.GroupBox8)
        Me.TabPage2.Controls.Add(Me.GroupBox7)
        Me.TabPage2.Controls.Add(Me.GroupBox5)
        Me.TabPage2.Controls.Add(Me.GroupBox9)
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(380, 396)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Otros"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.Button26)
        Me.GroupBox17.ForeColor = System.Drawing.Color.Red
        Me.GroupBox17.Location = New System.Drawing.Point(103, 303)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(173, 50)
        Me.GroupBox17.TabIndex = 51
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Binary/Hex/[ DEC / CHAR ]"
        '
        'Button26
        '
        Me.Button26.BackColor = System.Drawing.Color.Transparent
        Me.Button26.BackgroundImage = CType(resources.GetObject("Button26.BackgroundImage"), System.Drawing.Image)
        Me.Button26.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button26.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button26.ForeColor = System.Drawing.Color.Red
        Me.Button26.Location = New System.Drawing.Point(9, 19)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(156, 20)
        Me.Button26.TabIndex = 39
        Me.Button26.Text = "Multibit cifrado"
        Me.Button26.UseVisualStyleBackColor = False
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Button19)
        Me.GroupBox10.ForeColor = System.Drawing.Color.Red
        Me.GroupBox10.Location = New System.Drawing.Point(253, 247)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(114, 50)
        Me.GroupBox10.TabIndex = 51
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "URL Dec/Enc"
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.Transparent
        Me.Button19.BackgroundImage = CType(resources.GetObject("Button19.BackgroundImage"), System.Drawing.Image)
        Me.Button19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button19.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button19.ForeColor = System.Drawing.Color.Red
        Me.Button19.Location = New System.Drawing.Point(7, 19)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(101, 20)
        Me.Button19.TabIndex = 39
        Me.Button19.Text = "Cifrar/Descifrar"
        Me.Button19.UseVisualStyleBackColor = False
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.Button21)
        Me.GroupBox12.ForeColor = System.Drawing.Color.Red
        Me.GroupBox12.Location = New System.Drawing.Point(253, 191)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(114, 50)
        Me.GroupBox12.TabIndex = 54
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "pig Latin Others"
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.Color.Transparent
        Me.Button21.BackgroundImage = CType(resources.GetObject("Button21.BackgroundImage"), System.Drawing.Image)
        Me.Button21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button21.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button21.ForeColor = System.Drawing.Color.Red
        Me.Button21.Location = New System.Drawing.Point(7, 19)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(101, 20)
        Me.Button21.TabIndex = 39
        Me.Button21.Text = "Cifrar/Descifrar"
        Me.Button21.UseVisualStyleBackColor = False
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.Button22)
        Me.GroupBox13.ForeColor = System.Drawing.Color.Red
        Me.GroupBox13.Location = New System.Drawing.Point(253, 135)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(114, 50)
        Me.GroupBox13.TabIndex = 52
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Rot 13"
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.Color.Transparent
        Me.Button22.BackgroundImage = CType(resources.GetObject("Button22.BackgroundImage"), System.Drawing.Image)
        Me.Button22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button22.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button22.ForeColor = System.Drawing.Color.Red
        Me.Button22.Location = New System.Drawing.Point(7, 19)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(101, 20)
        Me.Button22.TabIndex = 39
        Me.Button22.Text = "Cifrar/Descifrar"
        Me.Button22.UseVisualStyleBackColor = False
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.Button24)
        Me.GroupBox15.ForeColor = System.Drawing.Color.Red
        Me.GroupBox15.Location = New System.Drawing.Point(253, 79)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(114, 50)
        Me.GroupBox15.TabIndex = 53
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "MD5"
        '
        'Button24
        '
        Me.Button24.BackColor = System.Drawing.Color.Transparent
        Me.Button24.BackgroundImage = CType(resources.GetObject("Button24.BackgroundImage"), System.Drawing.Image)
        Me.Button24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button24.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button24.ForeColor = System.Drawing.Color.Red
        Me.Button24.Location = New System.Drawing.Point(7, 19)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(101, 20)
        Me.Button24.TabIndex = 39
        Me.Button24.Text = "Cifrar/Descifrar"
        Me.Button24.UseVisualStyleBackColor = False
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.Button25)
        Me.GroupBox16.ForeColor = System.Drawing.Color.Red
        Me.GroupBox16.Location = New System.Drawing.Point(253, 24)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(114, 50)
        Me.GroupBox16.TabIndex = 50
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Blowfish"
        '
        'Button25
        '
        Me.Button25.BackColor = System.Drawing.Color.Transparent
        Me.Button25.BackgroundImage = CType(resources.GetObject("Button25.BackgroundImage"), System.Drawing.Image)
        Me.Button25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button25.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button25.ForeColor = System.Drawing.Color.Red
        Me.Button25.Location = New System.Drawing.Point(7, 19)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(101, 20)
        Me.Button25.TabIndex = 39
        Me.Button25.Text = "Cifrar/Descifrar"
        Me.Button25.UseVisualStyleBackColor = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Button12)
        Me.GroupBox3.ForeColor = System.Drawing.Color.Red
        Me.GroupBox3.Location = New System.Drawing.Point(133, 247)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(114, 50)
        Me.GroupBox3.TabIndex = 46
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Caesar Chiper"
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.Transparent
        Me.Button12.BackgroundImage = CType(resources.GetObject("Button12.BackgroundImage"), System.Drawing.Image)
        Me.Button12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button12.ForeColor = System.Drawing.Color.Red
        Me.Button12.Location = New System.Drawing.Point(7, 19)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(101, 20)
        Me.Button12.TabIndex = 39
        Me.Button12.Text = "Cifrar/Descifrar"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.Button23)
        Me.GroupBox14.ForeColor = System.Drawing.Color.Red
        Me.GroupBox14.Location = New System.Drawing.Point(13, 247)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(114, 50)
        Me.GroupBox14.TabIndex = 40
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Online Decrypt tool"
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.Color.Transparent
        Me.Button23.BackgroundImage = CType(resources.GetObject("Button23.BackgroundImage"), System.Drawing.Image)
        Me.Button23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button23.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button23.ForeColor = System.Drawing.Color.Red
        Me.Button23.Location = New System.Drawing.Point(7, 19)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(101, 20)
        Me.Button23.TabIndex = 39
        Me.Button23.Text = "Cifrar/Descifrar"
        Me.Button23.UseVisualStyleBackColor = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Button13)
        Me.GroupBox4.ForeColor = System.Drawing.Color.Red
        Me.GroupBox4.Location = New System.Drawing.Point(133, 191)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(114, 50)
        Me.GroupBox4.TabIndex = 49
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "CiberMachine"
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.Transparent
        Me.Button13.BackgroundImage = CType(resources.GetObject("Button13.BackgroundImage"), System.Drawing.Image)
        Me.Button13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button13.ForeColor = System.Drawing.Color.Red
        Me.Button13.Location = New System.Drawing.Point(7, 19)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(101, 20)
        Me.Button13.TabIndex = 39
        Me.Button13.Text = "Cifrar/Descifrar"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.Button20)
        Me.GroupBox11.ForeColor = System.Drawing.Color.Red
        Me.GroupBox11.Location = New System.Drawing.Point(13, 191)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(114, 50)
        Me.GroupBox11.TabIndex = 44
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Other Rot's"
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.Color.Transparent
        Me.Button20.BackgroundImage = CType(resources.GetObject("Button20.BackgroundImage"), System.Drawing.Image)
        Me.Button20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button20.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button20.ForeColor = System.Drawing.Color.Red
        Me.Button20.Location = New System.Drawing.Point(7, 19)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(101, 20)
        Me.Button20.TabIndex = 39
        Me.Button20.Text = "Cifrar/Descifrar"
        Me.Button20.UseVisualStyleBackColor = False
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Button15)
        Me.GroupBox6.ForeColor = System.Drawing.Color.Red
        Me.GroupBox6.Location = New System.Drawing.Point(133, 135)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(114, 50)
        Me.GroupBox6.TabIndex = 47
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "All Rot's (1/93)"
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.Transparent
        Me.Button15.BackgroundImage = CType(resources.GetObject("Button15.BackgroundImage"), System.Drawing.Image)
        Me.Button15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button15.ForeColor = System.Drawing.Color.Red
        Me.Button15.Location = New System.Drawing.Point(7, 19)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(101, 20)
        Me.Button15.TabIndex = 39
        Me.Button15.Text = "Cifrar/Descifrar"
        Me.Button15.UseVisualStyleBackColor = False
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Button17)
        Me.GroupBox8.ForeColor = System.Drawing.Color.Red
        Me.GroupBox8.Location = New System.Drawing.Point(12, 135)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(114, 50)
        Me.GroupBox8.TabIndex = 40
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "SHA1"
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.Transparent
        Me.Button17.BackgroundImage = CType(resources.GetObject("Button17.BackgroundImage"), System.Drawing.Image)
        Me.Button17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button17.ForeColor = System.Drawing.Color.Red
        Me.Button17.Location = New System.Drawing.Point(7, 19)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(102, 20)
        Me.Button17.TabIndex = 39
        Me.Button17.Text = "Cifrar/Descifrar"
        Me.Button17.UseVisualStyleBackColor = False
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Button16)
        Me.GroupBox7.ForeColor = System.Drawing.Color.Red
        Me.GroupBox7.Location = New System.Drawing.Point(133, 79)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(114, 50)
        Me.GroupBox7.TabIndex = 48
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Base85"
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.Transparent
        Me.Button16.BackgroundImage = CType(resources.GetObject("Button16.BackgroundImage"), System.Drawing.Image)
        Me.Button16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button16.ForeColor = System.Drawing.Color.Red
        Me.Button16.Location = New System.Drawing.Point(7, 19)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(101, 20)
        Me.Button16.TabIndex = 39
        Me.Button16.Text = "Cifrar/Descifrar"
        Me.Button16.UseVisualStyleBackColor = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Button14)
        Me.GroupBox5.ForeColor = System.Drawing.Color.Red
        Me.GroupBox5.Location = New System.Drawing.Point(13, 79)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(114, 50)
        Me.GroupBox5.TabIndex = 41
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "XOR"
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.Transparent
        Me.Button14.BackgroundImage = CType(resources.GetObject("Button14.BackgroundImage"), System.Drawing.Image)
        Me.Button14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button14.ForeColor = System.Drawing.Color.Red
        Me.Button14.Location = New System.Drawing.Point(6, 19)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(103, 20)
        Me.Button14.TabIndex = 39
        Me.Button14.Text = "Cifrar/Descifrar"
        Me.Button14.UseVisualStyleBackColor = False
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Button18)
        Me.GroupBox9.ForeColor = System.Drawing.Color.Red
        Me.GroupBox9.Location = New System.Drawing.Point(133, 24)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(114, 50)
        Me.GroupBox9.TabIndex = 45
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "RC4"
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.Transparent
        Me.Button18.BackgroundImage = CType(resources.GetObject("Button18.BackgroundImage"), System.Drawing.Image)
        Me.Button18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button18.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button18.ForeColor = System.Drawing.Color.Red
        Me.Button18.Location = New System.Drawing.Point(7, 19)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(101, 20)
        Me.Button18.TabIndex = 39
        Me.Button18.Text = "Cifrar/Descifrar"
        Me.Button18.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Button11)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Red
        Me.GroupBox2.Location = New System.Drawing.Point(13, 24)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(114, 50)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Unescape"
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.Transparent
        Me.Button11.BackgroundImage = CType(resources.GetObject("Button11.BackgroundImage"), System.Drawing.Image)
        Me.Button11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button11.ForeColor = System.Drawing.Color.Red
        Me.Button11.Location = New System.Drawing.Point(6, 19)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(103, 20)
        Me.Button11.TabIndex = 39
        Me.Button11.Text = "Cifrar/Descifrar"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.Transparent
        Me.TabPage3.BackgroundImage = Global.Decrypter_Online_Version_Redusida_FOR_Calletia.My.Resources.Resources.negro
        Me.TabPage3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage3.Controls.Add(Me.GroupBox18)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(380, 396)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Otras/Herramientas"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.GroupBox22)
        Me.GroupBox18.Controls.Add(Me.GroupBox21)
        Me.GroupBox18.Controls.Add(Me.GroupBox20)
        Me.GroupBox18.Controls.Add(Me.GroupBox19)
        Me.GroupBox18.ForeColor = System.Drawing.Color.Red
        Me.GroupBox18.Location = New System.Drawing.Point(9, 6)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(362, 379)
        Me.GroupBox18.TabIndex = 0
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Otras/Herramientas"
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.TextBox3)
        Me.GroupBox22.ForeColor = System.Drawing.Color.Red
        Me.GroupBox22.Location = New System.Drawing.Point(31, 220)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(300, 126)
        Me.GroupBox22.TabIndex = 54
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "Informacion"
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.Black
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox3.ForeColor = System.Drawing.Color.Red
        Me.TextBox3.Location = New System.Drawing.Point(6, 19)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(288, 88)
        Me.TextBox3.TabIndex = 4
        Me.TextBox3.Text = "Quieres Añadir tu herramienta ha esta contactame ha autor@correo.example"
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.Button29)
        Me.GroupBox21.ForeColor = System.Drawing.Color.Red
        Me.GroupBox21.Location = New System.Drawing.Point(79, 151)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(207, 50)
        Me.GroupBox21.TabIndex = 53
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "XOR Encrypted Text-By[Sylelix72389]"
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.Color.Transparent
        Me.Button29.BackgroundImage = CType(resources.GetObject("Button29.BackgroundImage"), System.Drawing.Image)
        Me.Button29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button29.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button29.ForeColor = System.Drawing.Color.Red
        Me.Button29.Location = New System.Drawing.Point(25, 19)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(156, 20)
        Me.Button29.TabIndex = 39
        Me.Button29.Text = "Cifrar/Descifrar"
        Me.Button29.UseVisualStyleBackColor = False
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.Button28)
        Me.GroupBox20.ForeColor = System.Drawing.Color.Red
        Me.GroupBox20.Location = New System.Drawing.Point(79, 86)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(207, 50)
        Me.GroupBox20.TabIndex = 53
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "Triple DES-By[Sylelix72389]"
        '
        'Button28
        '
        Me.Button28.BackColor = System.Drawing.Color.Transparent
        Me.Button28.BackgroundImage = CType(resources.GetObject("Button28.BackgroundImage"), System.Drawing.Image)
        Me.Button28.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button28.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button28.ForeColor = System.Drawing.Color.Red
        Me.Button28.Location = New System.Drawing.Point(25, 19)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(156, 20)
        Me.Button28.TabIndex = 39
        Me.Button28.Text = "Cifrar/Descifrar"
        Me.Button28.UseVisualStyleBackColor = False
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.Button27)
        Me.GroupBox19.ForeColor = System.Drawing.Color.Red
        Me.GroupBox19.Location = New System.Drawing.Point(79, 19)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(207, 50)
        Me.GroupBox19.TabIndex = 52
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "RC4 Encrypted Text-By[Sylelix72389]"
        '
        'Button27
        '
        Me.Button27.BackColor = System.Drawing.Color.Transparent
        Me.Button27.BackgroundImage = CType(resources.GetObject("Button27.BackgroundImage"), System.Drawing.Image)
        Me.Button27.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button27.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button27.ForeColor = System.Drawing.Color.Red
        Me.Button27.Location = New System.Drawing.Point(25, 19)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(156, 20)
        Me.Button27.TabIndex = 39
        Me.Button27.Text = "Cifrar/Descifrar"
        Me.Button27.UseVisualStyleBackColor = False
        '
        'TabPage4
        '
        Me.TabPage4.BackgroundImage = Global.Decrypter_Online_Version_Redusida_FOR_Calletia.My.Resources.Resources.negro
        Me.TabPage4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage4.Controls.Add(Me.GroupBox28)
        Me.TabPage4.Controls.Add(Me.PictureBox4)
        Me.TabPage4.Controls.Add(Me.GroupBox27)
        Me.TabPage4.Controls.Add(Me.GroupBox26)
        Me.TabPage4.Controls.Add(Me.GroupBox25)
        Me.TabPage4.Controls.Add(Me.GroupBox24)
        Me.TabPage4.Controls.Add(Me.GroupBox23)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(380, 396)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Descargar/Herramientas"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'GroupBox28
        '
        Me.GroupBox28.Controls.Add(Me.TextBox1)
        Me.GroupBox28.ForeColor = System.Drawing.Color.Red
        Me.GroupBox28.Location = New System.Drawing.Point(40, 135)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Size = New System.Drawing.Size(300, 126)
        Me.GroupBox28.TabIndex = 56
        Me.GroupBox28.TabStop = False
        Me.GroupBox28.Text = "Informacion/Creditos"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.Black
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.Red
        Me.TextBox1.Location = New System.Drawing.Point(6, 19)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(288, 101)
        Me.TextBox1.TabIndex = 4
        Me.TextBox1.Text = "Codigo por: ~Calletia~" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Derechos de idea por lorvotec" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "otras/Herr" & _
            "amientas codigo por Sylelix"
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = Global.Decrypter_Online_Version_Redusida_FOR_Calletia.My.Resources.Resources.dortezalogo2
        Me.PictureBox4.Location = New System.Drawing.Point(12, 279)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(355, 97)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 55
        Me.PictureBox4.TabStop = False
        '
        'GroupBox27
        '
        Me.GroupBox27.Controls.Add(Me.Button35)
        Me.GroupBox27.Controls.Add(Me.Button34)
        Me.GroupBox27.ForeColor = System.Drawing.Color.Red
        Me.GroupBox27.Location = New System.Drawing.Point(196, 78)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Size = New System.Drawing.Size(122, 50)
        Me.GroupBox27.TabIndex = 54
        Me.GroupBox27.TabStop = False
        Me.GroupBox27.Text = "Video"
        '
        'Button35
        '
        Me.Button35.BackColor = System.Drawing.Color.Transparent
        Me.Button35.BackgroundImage = Global.Decrypter_Online_Version_Redusida_FOR_Calletia.My.Resources.Resources.botn
        Me.Button35.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button35.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button35.ForeColor = System.Drawing.Color.Red
        Me.Button35.Location = New System.Drawing.Point(6, 19)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(106, 20)
        Me.Button35.TabIndex = 39
        Me.Button35.Text = "Descargar"
        Me.Button35.UseVisualStyleBackColor = False
        '
        'Button34
        '
        Me.Button34.BackColor = System.Drawing.Color.Transparent
        Me.Button34.BackgroundImage = CType(resources.GetObject("Button34.BackgroundImage"), System.Drawing.Image)
        Me.Button34.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button34.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button34.ForeColor = System.Drawing.Color.Red
        Me.Button34.Location = New System.Drawing.Point(25, 19)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(87, 20)
        Me.Button34.TabIndex = 39
        Me.Button34.Text = "Descargar"
        Me.Button34.UseVisualStyleBackColor = False
        '
        'GroupBox26
        '
        Me.GroupBox26.Controls.Add(Me.Button33)
        Me.GroupBox26.ForeColor = System.Drawing.Color.Red
        Me.GroupBox26.Location = New System.Drawing.Point(68, 78)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Size = New System.Drawing.Size(122, 50)
        Me.GroupBox26.TabIndex = 54
        Me.GroupBox26.TabStop = False
        Me.GroupBox26.Text = "Crypto-Fox"
        '
        'Button33
        '
        Me.Button33.BackColor = System.Drawing.Color.Transparent
        Me.Button33.BackgroundImage = CType(resources.GetObject("Button33.BackgroundImage"), System.Drawing.Image)
        Me.Button33.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button33.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button33.ForeColor = System.Drawing.Color.Red
        Me.Button33.Location = New System.Drawing.Point(6, 19)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(106, 20)
        Me.Button33.TabIndex = 39
        Me.Button33.Text = "Descargar"
        Me.Button33.UseVisualStyleBackColor = False
        '
        'GroupBox25
        '
        Me.GroupBox25.Controls.Add(Me.Button32)
        Me.GroupBox25.ForeColor = System.Drawing.Color.Red
        Me.GroupBox25.Location = New System.Drawing.Point(129, 22)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(122, 50)
        Me.GroupBox25.TabIndex = 54
        Me.GroupBox25.TabStop = False
        Me.GroupBox25.Text = "siggggggggggy"
        '
        'Button32
        '
        Me.Button32.BackColor = System.Drawing.Color.Transparent
        Me.Button32.BackgroundImage = CType(resources.GetObject("Button32.BackgroundImage"), System.Drawing.Image)
        Me.Button32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button32.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button32.ForeColor = System.Drawing.Color.Red
        Me.Button32.Location = New System.Drawing.Point(6, 19)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(106, 20)
        Me.Button32.TabIndex = 39
        Me.Button32.Text = "Descargar"
        Me.Button32.UseVisualStyleBackColor = False
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.Button31)
        Me.GroupBox24.ForeColor = System.Drawing.Color.Red
        Me.GroupBox24.Location = New System.Drawing.Point(255, 22)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(122, 50)
        Me.GroupBox24.TabIndex = 54
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "Triple-Des"
        '
        'Button31
        '
        Me.Button31.BackColor = System.Drawing.Color.Transparent
        Me.Button31.BackgroundImage = CType(resources.GetObject("Button31.BackgroundImage"), System.Drawing.Image)
        Me.Button31.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button31.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button31.ForeColor = System.Drawing.Color.Red
        Me.Button31.Location = New System.Drawing.Point(6, 19)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(106, 20)
        Me.Button31.TabIndex = 39
        Me.Button31.Text = "Descargar"
        Me.Button31.UseVisualStyleBackColor = False
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.Button30)
        Me.GroupBox23.ForeColor = System.Drawing.Color.Red
        Me.GroupBox23.Location = New System.Drawing.Point(3, 22)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(122, 50)
        Me.GroupBox23.TabIndex = 54
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "RxBot"
        '
        'Button30
        '
        Me.Button30.BackColor = System.Drawing.Color.Transparent
        Me.Button30.BackgroundImage = CType(resources.GetObject("Button30.BackgroundImage"), System.Drawing.Image)
        Me.Button30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button30.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button30.ForeColor = System.Drawing.Color.Red
        Me.Button30.Location = New System.Drawing.Point(6, 19)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(106, 20)
        Me.Button30.TabIndex = 39
        Me.Button30.Text = "Descargar"
        Me.Button30.UseVisualStyleBackColor = False
        '
        'Barra1
        '
        Me.Barra1.BalloonTipText = "autor@correo.example "
        Me.Barra1.BalloonTipTitle = "V.Online[live]0.0.0.1"
        Me.Barra1.Icon = CType(resources.GetObject("Barra1.Icon"), System.Drawing.Icon)
        Me.Barra1.Text = "Encrypt/Descrypt=V.[live]0.0.0.1"
        Me.Barra1.Visible = True
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripStatusLabel1.ForeColor = System.Drawing.Color.White
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(408, 17)
        Me.ToolStripStatusLabel1.Text = "Descrypter Online + Tools                                    Version[live]/For~[Calletia]~"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.ForeColor = System.Drawing.Color.White
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(400, 17)
        Me.ToolStripStatusLabel2.Text = "Encryptador/Descryptador Online                    Version[live]For/~[Calletia]~"
        '
        'SalirExitAplicasionToolStripMenuItem
        '
        Me.SalirExitAplicasionToolStripMenuItem.Name = "SalirExitAplicasionToolStripMenuItem"
        Me.SalirExitAplicasionToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.SalirExitAplicasionToolStripMenuItem.Text = "Salir/Exit'Aplicasion"
        '
        'SalirExitAplicasionToolStripMenuItem1
        '
        Me.SalirExitAplicasionToolStripMenuItem1.Name = "SalirExitAplicasionToolStripMenuItem1"
        Me.SalirExitAplicasionToolStripMenuItem1.Size = New System.Drawing.Size(187, 22)
        Me.SalirExitAplicasionToolStripMenuItem1.Text = "Salir/Exit/Aplicasion"
        '
        'MinimizarAplicasionToolStripMenuItem
        '
        Me.MinimizarAplicasionToolStripMenuItem.Name = "MinimizarAplicasionToolStripMenuItem"
        Me.MinimizarAplicasionToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.MinimizarAplicasionToolStripMenuItem.Text = "Minimizar'Aplicasion"
        '
        'MinimizarAplicasionToolStripMenuItem1
        '
        Me.MinimizarAplicasionToolStripMenuItem1.Name = "MinimizarAplicasionToolStripMenuItem1"
        Me.MinimizarAplicasionToolStripMenuItem1.Size = New System.Drawing.Size(187, 22)
        Me.MinimizarAplicasionToolStripMenuItem1.Text = "Minimizar/Aplicasion"
        '
        'SalirToolStripMenuItem1
        '
        Me.SalirToolStripMenuItem1.Name = "SalirToolStripMenuItem1"
        Me.SalirToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.SalirToolStripMenuItem1.Text = "Salir"
        '
        'MinimizarToolStripMenuItem
        '
        Me.MinimizarToolStripMenuItem.Name = "MinimizarToolStripMenuItem"
        Me.MinimizarToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.MinimizarToolStripMenuItem.Text = "Minimizar"
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = Global.Decrypter_Online_Version_Redusida_FOR_Calletia.My.Resources.Resources.closebutton
        Me.PictureBox10.Location = New System.Drawing.Point(377, 1)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(50, 22)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox10.TabIndex = 28
        Me.PictureBox10.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = Global.Decrypter_Online_Version_Redusida_FOR_Calletia.My.Resources.Resources.minimizebutton
        Me.PictureBox9.Location = New System.Drawing.Point(327, 1)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(50, 22)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox9.TabIndex = 27
        Me.PictureBox9.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox8.Image = Global.Decrypter_Online_Version_Redusida_FOR_Calletia.My.Resources.Resources.botn31
        Me.PictureBox8.Location = New System.Drawing.Point(416, 23)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(12, 559)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox8.TabIndex = 24
        Me.PictureBox8.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox7.Image = Global.Decrypter_Online_Version_Redusida_FOR_Calletia.My.Resources.Resources.botn2
        Me.PictureBox7.Location = New System.Drawing.Point(1, 23)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(12, 559)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox7.TabIndex = 23
        Me.PictureBox7.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.BackgroundImage = Global.Decrypter_Online_Version_Redusida_FOR_Calletia.My.Resources.Resources.botn
        Me.PictureBox3.Location = New System.Drawing.Point(0, 1)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(428, 22)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 22
        Me.PictureBox3.TabStop = False
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.Color.Transparent
        Me.StatusStrip1.BackgroundImage = Global.Decrypter_Online_Version_Redusida_FOR_Calletia.My.Resources.Resources.botn
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel3, Me.ToolStripSplitButton5})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 580)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(429, 22)
        Me.StatusStrip1.TabIndex = 21
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.ForeColor = System.Drawing.Color.White
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(380, 17)
        Me.ToolStripStatusLabel3.Text = "Encrypt/Descrypt                                                                       " & _
            "V.[live]0.0.0.2"
        '
        'ToolStripSplitButton5
        '
        Me.ToolStripSplitButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripSplitButton5.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1})
        Me.ToolStripSplitButton5.Image = Global.Decrypter_Online_Version_Redusida_FOR_Calletia.My.Resources.Resources.img77img
        Me.ToolStripSplitButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripSplitButton5.Name = "ToolStripSplitButton5"
        Me.ToolStripSplitButton5.Size = New System.Drawing.Size(32, 20)
        Me.ToolStripSplitButton5.Text = "ToolStripSplitButton5"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EspañolSpanisToolStripMenuItem, Me.InglesToolStripMenuItem, Me.ToolStripMenuItem3})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(179, 22)
        Me.ToolStripMenuItem1.Text = "Lenguaje/Language"
        '
        'EspañolSpanisToolStripMenuItem
        '
        Me.EspañolSpanisToolStripMenuItem.Image = Global.Decrypter_Online_Version_Redusida_FOR_Calletia.My.Resources.Resources.spañ
        Me.EspañolSpanisToolStripMenuItem.Name = "EspañolSpanisToolStripMenuItem"
        Me.EspañolSpanisToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.EspañolSpanisToolStripMenuItem.Text = "Español/Spanish"
        '
        'InglesToolStripMenuItem
        '
        Me.InglesToolStripMenuItem.Image = Global.Decrypter_Online_Version_Redusida_FOR_Calletia.My.Resources.Resources.usa
        Me.InglesToolStripMenuItem.Name = "InglesToolStripMenuItem"
        Me.InglesToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.InglesToolStripMenuItem.Text = "Ingles/English"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.BackgroundImage = Global.Decrypter_Online_Version_Redusida_FOR_Calletia.My.Resources.Resources._456093d3af71a22ee0e27522972ee985
        Me.ToolStripMenuItem3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(161, 22)
        Me.ToolStripMenuItem3.Text = " "
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = Global.Decrypter_Online_Version_Redusida_FOR_Calletia.My.Resources.Resources.dortezalogo
        Me.PictureBox2.Location = New System.Drawing.Point(21, 25)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(388, 101)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 1
        Me.PictureBox2.TabStop = False
        '
        'ToolStripSplitButton1
        '
        Me.ToolStripSplitButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripSplitButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SALIRToolStripMenuItem})
        Me.ToolStripSplitButton1.ForeColor = System.Drawing.Color.Red
        Me.ToolStripSplitButton1.Image = Global.Decrypter_Online_Version_Redusida_FOR_Calletia.My.Resources.Resources.img77img
        Me.ToolStripSplitButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripSplitButton1.Name = "ToolStripSplitButton1"
        Me.ToolStripSplitButton1.Size = New System.Drawing.Size(32, 20)
        Me.ToolStripSplitButton1.Text = "ToolStripSplitButton1"
        '
        'SALIRToolStripMenuItem
        '
        Me.SALIRToolStripMenuItem.Name = "SALIRToolStripMenuItem"
        Me.SALIRToolStripMenuItem.Size = New System.Drawing.Size(119, 22)
        Me.SALIRToolStripMenuItem.Text = "Salir/Exit"
        '
        'ToolStripSplitButton2
        '
        Me.ToolStripSplitButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripSplitButton2.Image = Global.Decrypter_Online_Version_Redusida_FOR_Calletia.My.Resources.Resources.img77img
        Me.ToolStripSplitButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripSplitButton2.Name = "ToolStripSplitButton2"
        Me.ToolStripSplitButton2.Size = New System.Drawing.Size(32, 20)
        Me.ToolStripSplitButton2.Text = "ToolStripSplitButton2"
        '
        'ToolStripSplitButton3
        '
        Me.ToolStripSplitButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripSplitButton3.Image = Global.Decrypter_Online_Version_Redusida_FOR_Calletia.My.Resources.Resources.img77img
        Me.ToolStripSplitButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripSplitButton3.Name = "ToolStripSplitButton3"
        Me.ToolStripSplitButton3.Size = New System.Drawing.Size(32, 20)
        Me.ToolStripSplitButton3.Text = "ToolStripSplitButton3"
        '
        'ToolStripSplitButton4
        '
        Me.ToolStripSplitButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripSplitButton4.Image = Global.Decrypter_Online_Version_Redusida_FOR_Calletia.My.Resources.Resources.img77img
        Me.ToolStripSplitButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripSplitButton4.Name = "ToolStripSplitButton4"
        Me.ToolStripSplitButton4.Size = New System.Drawing.Size(32, 20)
        Me.ToolStripSplitButton4.Text = "ToolStripSplitButton4"
        '
        'sylelix
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.WindowText
        Me.BackgroundImage = Global.Decrypter_Online_Version_Redusida_FOR_Calletia.My.Resources.Resources.negro
        Me.ClientSize = New System.Drawing.Size(429, 602)
        Me.Controls.Add(Me.PictureBox10)
        Me.Controls.Add(Me.PictureBox9)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "sylelix"
        Me.Opacity = 0.93R
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox19.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox28.ResumeLayout(False)
        Me.GroupBox28.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox27.ResumeLayout(False)
        Me.GroupBox26.ResumeLayout(False)
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox23.ResumeLayout(False)
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Barra1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents SalirExitAplicasionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SalirExitAplicasionToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MinimizarAplicasionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MinimizarAplicasionToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SalirToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MinimizarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripSplitButton5 As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents ToolStripSplitButton1 As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents SALIRToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSplitButton2 As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents ToolStripSplitButton3 As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents ToolStripSplitButton4 As System.Windows.Forms.ToolStripSplitButton

End Class
