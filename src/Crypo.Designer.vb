<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Crypo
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
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Button46 = New System.Windows.Forms.Button()
        Me.Button47 = New System.Windows.Forms.Button()
        Me.Button48 = New System.Windows.Forms.Button()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.Button79 = New System.Windows.Forms.Button()
        Me.Button80 = New System.Windows.Forms.Button()
        Me.Button81 = New System.Windows.Forms.Button()
        Me.Button82 = New System.Windows.Forms.Button()
        Me.Button83 = New System.Windows.Forms.Button()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Button39 = New System.Windows.Forms.Button()
        Me.Button37 = New System.Windows.Forms.Button()
        Me.Button36 = New System.Windows.Forms.Button()
        Me.Button38 = New System.Windows.Forms.Button()
        Me.Button40 = New System.Windows.Forms.Button()
        Me.Button35 = New System.Windows.Forms.Button()
        Me.Button34 = New System.Windows.Forms.Button()
        Me.Button33 = New System.Windows.Forms.Button()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.Button41 = New System.Windows.Forms.Button()
        Me.Button42 = New System.Windows.Forms.Button()
        Me.Button43 = New System.Windows.Forms.Button()
        Me.Button44 = New System.Windows.Forms.Button()
        Me.Button45 = New System.Windows.Forms.Button()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Button61 = New System.Windows.Forms.Button()
        Me.Button63 = New System.Windows.Forms.Button()
        Me.Button62 = New System.Windows.Forms.Button()
        Me.Button60 = New System.Windows.Forms.Button()
        Me.Button59 = New System.Windows.Forms.Button()
        Me.Button58 = New System.Windows.Forms.Button()
        Me.Button57 = New System.Windows.Forms.Button()
        Me.Button56 = New System.Windows.Forms.Button()
        Me.Button55 = New System.Windows.Forms.Button()
        Me.Button54 = New System.Windows.Forms.Button()
        Me.Button53 = New System.Windows.Forms.Button()
        Me.Button52 = New System.Windows.Forms.Button()
        Me.Button51 = New System.Windows.Forms.Button()
        Me.Button50 = New System.Windows.Forms.Button()
        Me.Button49 = New System.Windows.Forms.Button()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Button76 = New System.Windows.Forms.Button()
        Me.Button78 = New System.Windows.Forms.Button()
        Me.Button77 = New System.Windows.Forms.Button()
        Me.Button75 = New System.Windows.Forms.Button()
        Me.Button74 = New System.Windows.Forms.Button()
        Me.Button73 = New System.Windows.Forms.Button()
        Me.Button72 = New System.Windows.Forms.Button()
        Me.Button71 = New System.Windows.Forms.Button()
        Me.Button70 = New System.Windows.Forms.Button()
        Me.Button69 = New System.Windows.Forms.Button()
        Me.Button68 = New System.Windows.Forms.Button()
        Me.Button67 = New System.Windows.Forms.Button()
        Me.Button66 = New System.Windows.Forms.Button()
        Me.Button65 = New System.Windows.Forms.Button()
        Me.Button64 = New System.Windows.Forms.Button()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.Decrypter_Online_Version_Redusida_FOR_Calletia.My.Resources.Resources.crypo
        Me.PictureBox1.Location = New System.Drawing.Point(12, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(948, 67)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 413)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(972, 22)
        Me.StatusStrip1.TabIndex = 11
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Controls.Add(Me.Button5)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Red
        Me.GroupBox1.Location = New System.Drawing.Point(12, 85)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(108, 158)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "JavaScript"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(6, 19)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(96, 23)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "JS Encrypt"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(6, 46)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(96, 23)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "JS Code Encrypt"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(6, 73)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(96, 23)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "HTML to JS"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(6, 100)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(96, 23)
        Me.Button4.TabIndex = 3
        Me.Button4.Text = "HTML Encrypt"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(6, 127)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(96, 23)
        Me.Button5.TabIndex = 4
        Me.Button5.Text = "HTML Decrypt"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Button6)
        Me.GroupBox2.Controls.Add(Me.Button7)
        Me.GroupBox2.Controls.Add(Me.Button8)
        Me.GroupBox2.Controls.Add(Me.Button9)
        Me.GroupBox2.Controls.Add(Me.Button10)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Red
        Me.GroupBox2.Location = New System.Drawing.Point(126, 85)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(108, 158)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "URL / E-mail"
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(6, 19)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(96, 23)
        Me.Button6.TabIndex = 0
        Me.Button6.Text = "E-mail Encrypt"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(6, 46)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(96, 23)
        Me.Button7.TabIndex = 1
        Me.Button7.Text = "URI Link"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(6, 73)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(96, 23)
        Me.Button8.TabIndex = 2
        Me.Button8.Text = "URL Encrypt 2"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(6, 100)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(96, 23)
        Me.Button9.TabIndex = 3
        Me.Button9.Text = "URL Encrypt"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(6, 127)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(96, 23)
        Me.Button10.TabIndex = 4
        Me.Button10.Text = "URL Decrypt"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Button11)
        Me.GroupBox3.Controls.Add(Me.Button12)
        Me.GroupBox3.Controls.Add(Me.Button13)
        Me.GroupBox3.Controls.Add(Me.Button14)
        Me.GroupBox3.Controls.Add(Me.Button15)
        Me.GroupBox3.ForeColor = System.Drawing.Color.Red
        Me.GroupBox3.Location = New System.Drawing.Point(240, 85)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(108, 158)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Hash"
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(6, 19)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(96, 23)
        Me.Button11.TabIndex = 0
        Me.Button11.Text = "MD5"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(6, 46)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(96, 23)
        Me.Button12.TabIndex = 1
        Me.Button12.Text = "MD2"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(6, 73)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(96, 23)
        Me.Button13.TabIndex = 2
        Me.Button13.Text = "CRC32"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(6, 100)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(96, 23)
        Me.Button14.TabIndex = 3
        Me.Button14.Text = "SHA1"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(6, 127)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(96, 23)
        Me.Button15.TabIndex = 4
        Me.Button15.Text = "MD4"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Button19)
        Me.GroupBox4.Controls.Add(Me.Button18)
        Me.GroupBox4.Controls.Add(Me.Button17)
        Me.GroupBox4.Controls.Add(Me.Button20)
        Me.GroupBox4.Controls.Add(Me.Button16)
        Me.GroupBox4.ForeColor = System.Drawing.Color.Red
        Me.GroupBox4.Location = New System.Drawing.Point(354, 85)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(108, 158)
        Me.GroupBox4.TabIndex = 4
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Pass Generator"
        '
        'Button19
        '
        Me.Button19.Location = New System.Drawing.Point(6, 19)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(96, 23)
        Me.Button19.TabIndex = 0
        Me.Button19.Text = "Pass1G"
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.Location = New System.Drawing.Point(6, 46)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(96, 23)
        Me.Button18.TabIndex = 1
        Me.Button18.Text = "Pass2G"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.Location = New System.Drawing.Point(6, 73)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(96, 23)
        Me.Button17.TabIndex = 2
        Me.Button17.Text = "Pass3G"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Button20
        '
        Me.Button20.Location = New System.Drawing.Point(6, 100)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(96, 23)
        Me.Button20.TabIndex = 3
        Me.Button20.Text = "Pass4G"
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(6, 127)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(96, 23)
        Me.Button16.TabIndex = 4
        Me.Button16.Text = "Pass5G"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Button24)
        Me.GroupBox5.Controls.Add(Me.Button22)
        Me.GroupBox5.Controls.Add(Me.Button21)
        Me.GroupBox5.Controls.Add(Me.Button23)
        Me.GroupBox5.Controls.Add(Me.Button25)
        Me.GroupBox5.Controls.Add(Me.Button26)
        Me.GroupBox5.Controls.Add(Me.Button27)
        Me.GroupBox5.Controls.Add(Me.Button28)
        Me.GroupBox5.Controls.Add(Me.Button29)
        Me.GroupBox5.Controls.Add(Me.Button30)
        Me.GroupBox5.ForeColor = System.Drawing.Color.Red
        Me.GroupBox5.Location = New System.Drawing.Point(468, 85)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(210, 158)
        Me.GroupBox5.TabIndex = 5
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "PPG Generator"
        '
        'Button24
        '
        Me.Button24.Location = New System.Drawing.Point(6, 19)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(96, 23)
        Me.Button24.TabIndex = 0
        Me.Button24.Text = "PPG1"
        Me.Button24.UseVisualStyleBackColor = True
        '
        'Button22
        '
        Me.Button22.Location = New System.Drawing.Point(6, 46)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(96, 23)
        Me.Button22.TabIndex = 1
        Me.Button22.Text = "PPG2"
        Me.Button22.UseVisualStyleBackColor = True
        '
        'Button21
        '
        Me.Button21.Location = New System.Drawing.Point(6, 73)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(96, 23)
        Me.Button21.TabIndex = 2
        Me.Button21.Text = "PPG3"
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Button23
        '
        Me.Button23.Location = New System.Drawing.Point(6, 100)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(96, 23)
        Me.Button23.TabIndex = 3
        Me.Button23.Text = "PPG4"
        Me.Button23.UseVisualStyleBackColor = True
        '
        'Button25
        '
        Me.Button25.Location = New System.Drawing.Point(6, 127)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(96, 23)
        Me.Button25.TabIndex = 4
        Me.Button25.Text = "PPG5"
        Me.Button25.UseVisualStyleBackColor = True
        '
        'Button26
        '
        Me.Button26.Location = New System.Drawing.Point(108, 19)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(96, 23)
        Me.Button26.TabIndex = 5
        Me.Button26.Text = "PPG6"
        Me.Button26.UseVisualStyleBackColor = True
        '
        'Button27
        '
        Me.Button27.Location = New System.Drawing.Point(108, 46)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(96, 23)
        Me.Button27.TabIndex = 6
        Me.Button27.Text = "PPG7"
        Me.Button27.UseVisualStyleBackColor = True
        '
        'Button28
        '
        Me.Button28.Location = New System.Drawing.Point(108, 73)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(96, 23)
        Me.Button28.TabIndex = 7
        Me.Button28.Text = "PPG8"
        Me.Button28.UseVisualStyleBackColor = True
        '
        'Button29
        '
        Me.Button29.Location = New System.Drawing.Point(108, 100)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(96, 23)
        Me.Button29.TabIndex = 8
        Me.Button29.Text = "PPG9"
        Me.Button29.UseVisualStyleBackColor = True
        '
        'Button30
        '
        Me.Button30.Location = New System.Drawing.Point(108, 127)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(96, 23)
        Me.Button30.TabIndex = 9
        Me.Button30.Text = "PPG10"
        Me.Button30.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Button46)
        Me.GroupBox7.Controls.Add(Me.Button47)
        Me.GroupBox7.Controls.Add(Me.Button48)
        Me.GroupBox7.ForeColor = System.Drawing.Color.Red
        Me.GroupBox7.Location = New System.Drawing.Point(684, 85)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(108, 158)
        Me.GroupBox7.TabIndex = 6
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "ASCII"
        '
        'Button46
        '
        Me.Button46.Location = New System.Drawing.Point(6, 19)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(96, 23)
        Me.Button46.TabIndex = 0
        Me.Button46.Text = "F-ASCII"
        Me.Button46.UseVisualStyleBackColor = True
        '
        'Button47
        '
        Me.Button47.Location = New System.Drawing.Point(6, 46)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(96, 23)
        Me.Button47.TabIndex = 1
        Me.Button47.Text = "T-ASCII"
        Me.Button47.UseVisualStyleBackColor = True
        '
        'Button48
        '
        Me.Button48.Location = New System.Drawing.Point(6, 73)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(96, 23)
        Me.Button48.TabIndex = 2
        Me.Button48.Text = "U-ASCII"
        Me.Button48.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Button79)
        Me.GroupBox10.Controls.Add(Me.Button80)
        Me.GroupBox10.Controls.Add(Me.Button81)
        Me.GroupBox10.Controls.Add(Me.Button82)
        Me.GroupBox10.Controls.Add(Me.Button83)
        Me.GroupBox10.ForeColor = System.Drawing.Color.Red
        Me.GroupBox10.Location = New System.Drawing.Point(798, 85)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(108, 158)
        Me.GroupBox10.TabIndex = 7
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Otros"
        '
        'Button79
        '
        Me.Button79.Location = New System.Drawing.Point(6, 19)
        Me.Button79.Name = "Button79"
        Me.Button79.Size = New System.Drawing.Size(96, 23)
        Me.Button79.TabIndex = 0
        Me.Button79.Text = "Reverser"
        Me.Button79.UseVisualStyleBackColor = True
        '
        'Button80
        '
        Me.Button80.Location = New System.Drawing.Point(6, 46)
        Me.Button80.Name = "Button80"
        Me.Button80.Size = New System.Drawing.Size(96, 23)
        Me.Button80.TabIndex = 1
        Me.Button80.Text = "Caesar"
        Me.Button80.UseVisualStyleBackColor = True
        '
        'Button81
        '
        Me.Button81.Location = New System.Drawing.Point(6, 73)
        Me.Button81.Name = "Button81"
        Me.Button81.Size = New System.Drawing.Size(96, 23)
        Me.Button81.TabIndex = 2
        Me.Button81.Text = "RIPEMD"
        Me.Button81.UseVisualStyleBackColor = True
        '
        'Button82
        '
        Me.Button82.Location = New System.Drawing.Point(6, 100)
        Me.Button82.Name = "Button82"
        Me.Button82.Size = New System.Drawing.Size(96, 23)
        Me.Button82.TabIndex = 3
        Me.Button82.Text = "DES"
        Me.Button82.UseVisualStyleBackColor = True
        '
        'Button83
        '
        Me.Button83.Location = New System.Drawing.Point(6, 127)
        Me.Button83.Name = "Button83"
        Me.Button83.Size = New System.Drawing.Size(96, 23)
        Me.Button83.TabIndex = 4
        Me.Button83.Text = "RC4"
        Me.Button83.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Button39)
        Me.GroupBox6.Controls.Add(Me.Button37)
        Me.GroupBox6.Controls.Add(Me.Button36)
        Me.GroupBox6.Controls.Add(Me.Button38)
        Me.GroupBox6.Controls.Add(Me.Button40)
        Me.GroupBox6.Controls.Add(Me.Button35)
        Me.GroupBox6.Controls.Add(Me.Button34)
        Me.GroupBox6.Controls.Add(Me.Button33)
        Me.GroupBox6.Controls.Add(Me.Button32)
        Me.GroupBox6.Controls.Add(Me.Button31)
        Me.GroupBox6.Controls.Add(Me.Button41)
        Me.GroupBox6.Controls.Add(Me.Button42)
        Me.GroupBox6.Controls.Add(Me.Button43)
        Me.GroupBox6.Controls.Add(Me.Button44)
        Me.GroupBox6.Controls.Add(Me.Button45)
        Me.GroupBox6.ForeColor = System.Drawing.Color.Red
        Me.GroupBox6.Location = New System.Drawing.Point(12, 249)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(312, 158)
        Me.GroupBox6.TabIndex = 8
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "MPPG Generator"
        '
        'Button39
        '
        Me.Button39.Location = New System.Drawing.Point(6, 19)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(96, 23)
        Me.Button39.TabIndex = 0
        Me.Button39.Text = "MPPG1"
        Me.Button39.UseVisualStyleBackColor = True
        '
        'Button37
        '
        Me.Button37.Location = New System.Drawing.Point(6, 46)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(96, 23)
        Me.Button37.TabIndex = 1
        Me.Button37.Text = "MPPG2"
        Me.Button37.UseVisualStyleBackColor = True
        '
        'Button36
        '
        Me.Button36.Location = New System.Drawing.Point(6, 73)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(96, 23)
        Me.Button36.TabIndex = 2
        Me.Button36.Text = "MPPG3"
        Me.Button36.UseVisualStyleBackColor = True
        '
        'Button38
        '
        Me.Button38.Location = New System.Drawing.Point(6, 100)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(96, 23)
        Me.Button38.TabIndex = 3
        Me.Button38.Text = "MPPG4"
        Me.Button38.UseVisualStyleBackColor = True
        '
        'Button40
        '
        Me.Button40.Location = New System.Drawing.Point(6, 127)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(96, 23)
        Me.Button40.TabIndex = 4
        Me.Button40.Text = "MPPG5"
        Me.Button40.UseVisualStyleBackColor = True
        '
        'Button35
        '
        Me.Button35.Location = New System.Drawing.Point(108, 19)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(96, 23)
        Me.Button35.TabIndex = 5
        Me.Button35.Text = "MPPG6"
        Me.Button35.UseVisualStyleBackColor = True
        '
        'Button34
        '
        Me.Button34.Location = New System.Drawing.Point(108, 46)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(96, 23)
        Me.Button34.TabIndex = 6
        Me.Button34.Text = "MPPG7"
        Me.Button34.UseVisualStyleBackColor = True
        '
        'Button33
        '
        Me.Button33.Location = New System.Drawing.Point(108, 73)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(96, 23)
        Me.Button33.TabIndex = 7
        Me.Button33.Text = "MPPG8"
        Me.Button33.UseVisualStyleBackColor = True
        '
        'Button32
        '
        Me.Button32.Location = New System.Drawing.Point(108, 100)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(96, 23)
        Me.Button32.TabIndex = 8
        Me.Button32.Text = "MPPG9"
        Me.Button32.UseVisualStyleBackColor = True
        '
        'Button31
        '
        Me.Button31.Location = New System.Drawing.Point(108, 127)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(96, 23)
        Me.Button31.TabIndex = 9
        Me.Button31.Text = "MPPG10"
        Me.Button31.UseVisualStyleBackColor = True
        '
        'Button41
        '
        Me.Button41.Location = New System.Drawing.Point(210, 19)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(96, 23)
        Me.Button41.TabIndex = 10
        Me.Button41.Text = "MPPG11"
        Me.Button41.UseVisualStyleBackColor = True
        '
        'Button42
        '
        Me.Button42.Location = New System.Drawing.Point(210, 46)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(96, 23)
        Me.Button42.TabIndex = 11
        Me.Button42.Text = "MPPG12"
        Me.Button42.UseVisualStyleBackColor = True
        '
        'Button43
        '
        Me.Button43.Location = New System.Drawing.Point(210, 73)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(96, 23)
        Me.Button43.TabIndex = 12
        Me.Button43.Text = "MPPG13"
        Me.Button43.UseVisualStyleBackColor = True
        '
        'Button44
        '
        Me.Button44.Location = New System.Drawing.Point(210, 100)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(96, 23)
        Me.Button44.TabIndex = 13
        Me.Button44.Text = "MPPG14"
        Me.Button44.UseVisualStyleBackColor = True
        '
        'Button45
        '
        Me.Button45.Location = New System.Drawing.Point(210, 127)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(96, 23)
        Me.Button45.TabIndex = 14
        Me.Button45.Text = "MPPG15"
        Me.Button45.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Button61)
        Me.GroupBox8.Controls.Add(Me.Button63)
        Me.GroupBox8.Controls.Add(Me.Button62)
        Me.GroupBox8.Controls.Add(Me.Button60)
        Me.GroupBox8.Controls.Add(Me.Button59)
        Me.GroupBox8.Controls.Add(Me.Button58)
        Me.GroupBox8.Controls.Add(Me.Button57)
        Me.GroupBox8.Controls.Add(Me.Button56)
        Me.GroupBox8.Controls.Add(Me.Button55)
        Me.GroupBox8.Controls.Add(Me.Button54)
        Me.GroupBox8.Controls.Add(Me.Button53)
        Me.GroupBox8.Controls.Add(Me.Button52)
        Me.GroupBox8.Controls.Add(Me.Button51)
        Me.GroupBox8.Controls.Add(Me.Button50)
        Me.GroupBox8.Controls.Add(Me.Button49)
        Me.GroupBox8.ForeColor = System.Drawing.Color.Red
        Me.GroupBox8.Location = New System.Drawing.Point(330, 249)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(312, 158)
        Me.GroupBox8.TabIndex = 9
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Encode / Decode"
        '
        'Button61
        '
        Me.Button61.Location = New System.Drawing.Point(6, 19)
        Me.Button61.Name = "Button61"
        Me.Button61.Size = New System.Drawing.Size(96, 23)
        Me.Button61.TabIndex = 0
        Me.Button61.Text = "Base64"
        Me.Button61.UseVisualStyleBackColor = True
        '
        'Button63
        '
        Me.Button63.Location = New System.Drawing.Point(6, 46)
        Me.Button63.Name = "Button63"
        Me.Button63.Size = New System.Drawing.Size(96, 23)
        Me.Button63.TabIndex = 1
        Me.Button63.Text = "ESAB46"
        Me.Button63.UseVisualStyleBackColor = True
        '
        'Button62
        '
        Me.Button62.Location = New System.Drawing.Point(6, 73)
        Me.Button62.Name = "Button62"
        Me.Button62.Size = New System.Drawing.Size(96, 23)
        Me.Button62.TabIndex = 2
        Me.Button62.Text = "AER256"
        Me.Button62.UseVisualStyleBackColor = True
        '
        'Button60
        '
        Me.Button60.Location = New System.Drawing.Point(6, 100)
        Me.Button60.Name = "Button60"
        Me.Button60.Size = New System.Drawing.Size(96, 23)
        Me.Button60.TabIndex = 3
        Me.Button60.Text = "ARMON64"
        Me.Button60.UseVisualStyleBackColor = True
        '
        'Button59
        '
        Me.Button59.Location = New System.Drawing.Point(6, 127)
        Me.Button59.Name = "Button59"
        Me.Button59.Size = New System.Drawing.Size(96, 23)
        Me.Button59.TabIndex = 4
        Me.Button59.Text = "ATOM128"
        Me.Button59.UseVisualStyleBackColor = True
        '
        'Button58
        '
        Me.Button58.Location = New System.Drawing.Point(108, 19)
        Me.Button58.Name = "Button58"
        Me.Button58.Size = New System.Drawing.Size(96, 23)
        Me.Button58.TabIndex = 5
        Me.Button58.Text = "EZIP64"
        Me.Button58.UseVisualStyleBackColor = True
        '
        'Button57
        '
        Me.Button57.Location = New System.Drawing.Point(108, 46)
        Me.Button57.Name = "Button57"
        Me.Button57.Size = New System.Drawing.Size(96, 23)
        Me.Button57.TabIndex = 6
        Me.Button57.Text = "FERON74"
        Me.Button57.UseVisualStyleBackColor = True
        '
        'Button56
        '
        Me.Button56.Location = New System.Drawing.Point(108, 73)
        Me.Button56.Name = "Button56"
        Me.Button56.Size = New System.Drawing.Size(96, 23)
        Me.Button56.TabIndex = 7
        Me.Button56.Text = "GILA7"
        Me.Button56.UseVisualStyleBackColor = True
        '
        'Button55
        '
        Me.Button55.Location = New System.Drawing.Point(108, 100)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(96, 23)
        Me.Button55.TabIndex = 8
        Me.Button55.Text = "HAZZ15"
        Me.Button55.UseVisualStyleBackColor = True
        '
        'Button54
        '
        Me.Button54.Location = New System.Drawing.Point(108, 127)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(96, 23)
        Me.Button54.TabIndex = 9
        Me.Button54.Text = "MEGAN35"
        Me.Button54.UseVisualStyleBackColor = True
        '
        'Button53
        '
        Me.Button53.Location = New System.Drawing.Point(210, 19)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(96, 23)
        Me.Button53.TabIndex = 10
        Me.Button53.Text = "OKTO3"
        Me.Button53.UseVisualStyleBackColor = True
        '
        'Button52
        '
        Me.Button52.Location = New System.Drawing.Point(210, 46)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(96, 23)
        Me.Button52.TabIndex = 11
        Me.Button52.Text = "TIGO3FX"
        Me.Button52.UseVisualStyleBackColor = True
        '
        'Button51
        '
        Me.Button51.Location = New System.Drawing.Point(210, 73)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(96, 23)
        Me.Button51.TabIndex = 12
        Me.Button51.Text = "TRIPO5"
        Me.Button51.UseVisualStyleBackColor = True
        '
        'Button50
        '
        Me.Button50.Location = New System.Drawing.Point(210, 100)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(96, 23)
        Me.Button50.TabIndex = 13
        Me.Button50.Text = "ZARA128"
        Me.Button50.UseVisualStyleBackColor = True
        '
        'Button49
        '
        Me.Button49.Location = New System.Drawing.Point(210, 127)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(96, 23)
        Me.Button49.TabIndex = 14
        Me.Button49.Text = "ZONG22"
        Me.Button49.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Button76)
        Me.GroupBox9.Controls.Add(Me.Button78)
        Me.GroupBox9.Controls.Add(Me.Button77)
        Me.GroupBox9.Controls.Add(Me.Button75)
        Me.GroupBox9.Controls.Add(Me.Button74)
        Me.GroupBox9.Controls.Add(Me.Button73)
        Me.GroupBox9.Controls.Add(Me.Button72)
        Me.GroupBox9.Controls.Add(Me.Button71)
        Me.GroupBox9.Controls.Add(Me.Button70)
        Me.GroupBox9.Controls.Add(Me.Button69)
        Me.GroupBox9.Controls.Add(Me.Button68)
        Me.GroupBox9.Controls.Add(Me.Button67)
        Me.GroupBox9.Controls.Add(Me.Button66)
        Me.GroupBox9.Controls.Add(Me.Button65)
        Me.GroupBox9.Controls.Add(Me.Button64)
        Me.GroupBox9.ForeColor = System.Drawing.Color.Red
        Me.GroupBox9.Location = New System.Drawing.Point(648, 249)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(312, 158)
        Me.GroupBox9.TabIndex = 10
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Encode"
        '
        'Button76
        '
        Me.Button76.Location = New System.Drawing.Point(6, 19)
        Me.Button76.Name = "Button76"
        Me.Button76.Size = New System.Drawing.Size(96, 23)
        Me.Button76.TabIndex = 0
        Me.Button76.Text = "Base64"
        Me.Button76.UseVisualStyleBackColor = True
        '
        'Button78
        '
        Me.Button78.Location = New System.Drawing.Point(6, 46)
        Me.Button78.Name = "Button78"
        Me.Button78.Size = New System.Drawing.Size(96, 23)
        Me.Button78.TabIndex = 1
        Me.Button78.Text = "ESAB46"
        Me.Button78.UseVisualStyleBackColor = True
        '
        'Button77
        '
        Me.Button77.Location = New System.Drawing.Point(6, 73)
        Me.Button77.Name = "Button77"
        Me.Button77.Size = New System.Drawing.Size(96, 23)
        Me.Button77.TabIndex = 2
        Me.Button77.Text = "AER256"
        Me.Button77.UseVisualStyleBackColor = True
        '
        'Button75
        '
        Me.Button75.Location = New System.Drawing.Point(6, 100)
        Me.Button75.Name = "Button75"
        Me.Button75.Size = New System.Drawing.Size(96, 23)
        Me.Button75.TabIndex = 3
        Me.Button75.Text = "ARMON64"
        Me.Button75.UseVisualStyleBackColor = True
        '
        'Button74
        '
        Me.Button74.Location = New System.Drawing.Point(6, 127)
        Me.Button74.Name = "Button74"
        Me.Button74.Size = New System.Drawing.Size(96, 23)
        Me.Button74.TabIndex = 4
        Me.Button74.Text = "ATOM128"
        Me.Button74.UseVisualStyleBackColor = True
        '
        'Button73
        '
        Me.Button73.Location = New System.Drawing.Point(108, 19)
        Me.Button73.Name = "Button73"
        Me.Button73.Size = New System.Drawing.Size(96, 23)
        Me.Button73.TabIndex = 5
        Me.Button73.Text = "EZIP64"
        Me.Button73.UseVisualStyleBackColor = True
        '
        'Button72
        '
        Me.Button72.Location = New System.Drawing.Point(108, 46)
        Me.Button72.Name = "Button72"
        Me.Button72.Size = New System.Drawing.Size(96, 23)
        Me.Button72.TabIndex = 6
        Me.Button72.Text = "FERON74"
        Me.Button72.UseVisualStyleBackColor = True
        '
        'Button71
        '
        Me.Button71.Location = New System.Drawing.Point(108, 73)
        Me.Button71.Name = "Button71"
        Me.Button71.Size = New System.Drawing.Size(96, 23)
        Me.Button71.TabIndex = 7
        Me.Button71.Text = "GILA7"
        Me.Button71.UseVisualStyleBackColor = True
        '
        'Button70
        '
        Me.Button70.Location = New System.Drawing.Point(108, 100)
        Me.Button70.Name = "Button70"
        Me.Button70.Size = New System.Drawing.Size(96, 23)
        Me.Button70.TabIndex = 8
        Me.Button70.Text = "HAZZ15"
        Me.Button70.UseVisualStyleBackColor = True
        '
        'Button69
        '
        Me.Button69.Location = New System.Drawing.Point(108, 127)
        Me.Button69.Name = "Button69"
        Me.Button69.Size = New System.Drawing.Size(96, 23)
        Me.Button69.TabIndex = 9
        Me.Button69.Text = "MEGAN35"
        Me.Button69.UseVisualStyleBackColor = True
        '
        'Button68
        '
        Me.Button68.Location = New System.Drawing.Point(210, 19)
        Me.Button68.Name = "Button68"
        Me.Button68.Size = New System.Drawing.Size(96, 23)
        Me.Button68.TabIndex = 10
        Me.Button68.Text = "OKTO3"
        Me.Button68.UseVisualStyleBackColor = True
        '
        'Button67
        '
        Me.Button67.Location = New System.Drawing.Point(210, 46)
        Me.Button67.Name = "Button67"
        Me.Button67.Size = New System.Drawing.Size(96, 23)
        Me.Button67.TabIndex = 11
        Me.Button67.Text = "TIGO3FX"
        Me.Button67.UseVisualStyleBackColor = True
        '
        'Button66
        '
        Me.Button66.Location = New System.Drawing.Point(210, 73)
        Me.Button66.Name = "Button66"
        Me.Button66.Size = New System.Drawing.Size(96, 23)
        Me.Button66.TabIndex = 12
        Me.Button66.Text = "TRIPO5"
        Me.Button66.UseVisualStyleBackColor = True
        '
        'Button65
        '
        Me.Button65.Location = New System.Drawing.Point(210, 100)
        Me.Button65.Name = "Button65"
        Me.Button65.Size = New System.Drawing.Size(96, 23)
        Me.Button65.TabIndex = 13
        Me.Button65.Text = "ZARA128"
        Me.Button65.UseVisualStyleBackColor = True
        '
        'Button64
        '
        Me.Button64.Location = New System.Drawing.Point(210, 127)
        Me.Button64.Name = "Button64"
        Me.Button64.Size = New System.Drawing.Size(96, 23)
        Me.Button64.TabIndex = 14
        Me.Button64.Text = "ZONG22"
        Me.Button64.UseVisualStyleBackColor = True
        '
        'Crypo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(972, 435)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Name = "Crypo"
        Me.Text = "Crypo.com"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Button46 As System.Windows.Forms.Button
    Friend WithEvents Button47 As System.Windows.Forms.Button
    Friend WithEvents Button48 As System.Windows.Forms.Button
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Button79 As System.Windows.Forms.Button
    Friend WithEvents Button80 As System.Windows.Forms.Button
    Friend WithEvents Button81 As System.Windows.Forms.Button
    Friend WithEvents Button82 As System.Windows.Forms.Button
    Friend WithEvents Button83 As System.Windows.Forms.Button
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Button71 As System.Windows.Forms.Button
    Friend WithEvents Button70 As System.Windows.Forms.Button
    Friend WithEvents Button69 As System.Windows.Forms.Button
    Friend WithEvents Button68 As System.Windows.Forms.Button
    Friend WithEvents Button67 As System.Windows.Forms.Button
    Friend WithEvents Button66 As System.Windows.Forms.Button
    Friend WithEvents Button65 As System.Windows.Forms.Button
    Friend WithEvents Button64 As System.Windows.Forms.Button
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox

End Class
