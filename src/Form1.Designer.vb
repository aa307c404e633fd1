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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Standart_Vypocitej = New System.Windows.Forms.Button
        Me.Standart_Bila = New System.Windows.Forms.PictureBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Standartni_Combo = New System.Windows.Forms.ComboBox
        Me.Standart_Cervena = New System.Windows.Forms.PictureBox
        Me.Standart_Modra = New System.Windows.Forms.PictureBox
        Me.Standart_Zluta = New System.Windows.Forms.PictureBox
        Me.Standart_Zelena = New System.Windows.Forms.PictureBox
        Me.Standart_Oranzova = New System.Windows.Forms.PictureBox
        Me.Standart = New System.Windows.Forms.PictureBox
        Me.Seriove_Combo = New System.Windows.Forms.ComboBox
        Me.Paralelni_Combo = New System.Windows.Forms.ComboBox
        Me.Seriove_Bile = New System.Windows.Forms.PictureBox
        Me.Seriove_Cervene = New System.Windows.Forms.PictureBox
        Me.Seriove_Modre = New System.Windows.Forms.PictureBox
        Me.Seriove_Oranzove = New System.Windows.Forms.PictureBox
        Me.Seriove_Zelene = New System.Windows.Forms.PictureBox
        Me.Seriove_Zlute = New System.Windows.Forms.PictureBox
        Me.Seriove = New System.Windows.Forms.PictureBox
        Me.Paralelni_Bila = New System.Windows.Forms.PictureBox
        Me.Paralelni_Cervana = New System.Windows.Forms.PictureBox
        Me.Paralelni_Modra = New System.Windows.Forms.PictureBox
        Me.Paralelni_Oranzova = New System.Windows.Forms.PictureBox
        Me.Paralelni_Zelena = New System.Windows.Forms.PictureBox
        Me.Paralelni_Zluta = New System.Windows.Forms.PictureBox
        Me.Paralelni = New System.Windows.Forms.PictureBox
        Me.V_Zdroj = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.V_Zdroj_Text = New System.Windows.Forms.TextBox
        Me.U_LED = New System.Windows.Forms.Label
        Me.I_LED = New System.Windows.Forms.Label
        Me.Pocet_LED = New System.Windows.Forms.Label
        Me.U_LED_Text = New System.Windows.Forms.TextBox
        Me.I_LED_Text = New System.Windows.Forms.TextBox
        Me.Pocet_LED_Text = New System.Windows.Forms.TextBox
        Me.Seriovi_Vypocitej = New System.Windows.Forms.Button
        Me.Paralelni_Vypocitej = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Odpor_Text = New System.Windows.Forms.Label
        Me.Vikon_Text = New System.Windows.Forms.Label
        CType(Me.Standart_Bila, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Standart_Cervena, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Standart_Modra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Standart_Zluta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Standart_Zelena, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Standart_Oranzova, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Standart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Seriove_Bile, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Seriove_Cervene, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Seriove_Modre, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Seriove_Oranzove, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Seriove_Zelene, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Seriove_Zlute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Seriove, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Paralelni_Bila, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Paralelni_Cervana, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Paralelni_Modra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Paralelni_Oranzova, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Paralelni_Zelena, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Paralelni_Zluta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Paralelni, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(10, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(98, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Vybrat typ zapojení"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(195, 11)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(74, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "a barvu světla"
        Me.Label2.Visible = False
        '
        'Standart_Vypocitej
        '
        Me.Standart_Vypocitej.Location = New System.Drawing.Point(13, 157)
        Me.Standart_Vypocitej.Name = "Standart_Vypocitej"
        Me.Standart_Vypocitej.Size = New System.Drawing.Size(337, 23)
        Me.Standart_Vypocitej.TabIndex = 3
        Me.Standart_Vypocitej.Text = "Vypočítej"
        Me.Standart_Vypocitej.UseVisualStyleBackColor = True
        Me.Standart_Vypocitej.Visible = False
        '
        'Standart_Bila
        '
        Me.Standart_Bila.Image = CType(resources.GetObject("Standart_Bila.Image"), System.Drawing.Image)
        Me.Standart_Bila.Location = New System.Drawing.Point(18, 38)
        Me.Standart_Bila.Name = "Standart_Bila"
        Me.Standart_Bila.Size = New System.Drawing.Size(181, 117)
        Me.Standart_Bila.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Standart_Bila.TabIndex = 4
        Me.Standart_Bila.TabStop = False
        Me.Standart_Bila.Visible = False
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Standardní", "Sériové", "Paralelní"})
        Me.ComboBox1.Location = New System.Drawing.Point(114, 8)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(75, 21)
        Me.ComboBox1.TabIndex = 5
        '
        'Standartni_Combo
        '
        Me.Standartni_Combo.FormattingEnabled = True
        Me.Standartni_Combo.Items.AddRange(New Object() {"Bílá", "Červená", "Modrá", "Oranžová", "Zelená", "Žlutá"})
        Me.Standartni_Combo.Location = New System.Drawing.Point(275, 8)
        Me.Standartni_Combo.Name = "Standartni_Combo"
        Me.Standartni_Combo.Size = New System.Drawing.Size(75, 21)
        Me.Standartni_Combo.TabIndex = 6
        Me.Standartni_Combo.Visible = False
        '
        'Standart_Cervena
        '
        Me.Standart_Cervena.Image = CType(resources.GetObject("Standart_Cervena.Image"), System.Drawing.Image)
        Me.Standart_Cervena.Location = New System.Drawing.Point(18, 38)
        Me.Standart_Cervena.Name = "Standart_Cervena"
        Me.Standart_Cervena.Size = New System.Drawing.Size(181, 117)
        Me.Standart_Cervena.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Standart_Cervena.TabIndex = 13
        Me.Standart_Cervena.TabStop = False
        Me.Standart_Cervena.Visible = False
        '
        'Standart_Modra
        '
        Me.Standart_Modra.Image = CType(resources.GetObject("Standart_Modra.Image"), System.Drawing.Image)
        Me.Standart_Modra.Location = New System.Drawing.Point(18, 38)
        Me.Standart_Modra.Name = "Standart_Modra"
        Me.Standart_Modra.Size = New System.Drawing.Size(181, 117)
        Me.Standart_Modra.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Standart_Modra.TabIndex = 14
        Me.Standart_Modra.TabStop = False
        Me.Standart_Modra.Visible = False
        '
        'Standart_Zluta
        '
        Me.Standart_Zluta.Image = CType(resources.GetObject("Standart_Zluta.Image"), System.Drawing.Image)
        Me.Standart_Zluta.Location = New System.Drawing.Point(18, 38)
        Me.Standart_Zluta.Name = "Standart_Zluta"
        Me.Standart_Zluta.Size = New System.Drawing.Size(181, 117)
        Me.Standart_Zluta.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Standart_Zluta.TabIndex = 17
        Me.Standart_Zluta.TabStop = False
        Me.Standart_Zluta.Visible = False
        '
        'Standart_Zelena
        '
        Me.Standart_Zelena.Image = CType(resources.GetObject("Standart_Zelena.Image"), System.Drawing.Image)
        Me.Standart_Zelena.Location = New System.Drawing.Point(18, 38)
        Me.Standart_Zelena.Name = "Standart_Zelena"
        Me.Standart_Zelena.Size = New System.Drawing.Size(181, 117)
        Me.Standart_Zelena.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Standart_Zelena.TabIndex = 16
        Me.Standart_Zelena.TabStop = False
        Me.Standart_Zelena.Visible = False
        '
        'Standart_Oranzova
        '
        Me.Standart_Oranzova.Image = CType(resources.GetObject("Standart_Oranzova.Image"), System.Drawing.Image)
        Me.Standart_Oranzova.Location = New System.Drawing.Point(18, 38)
        Me.Standart_Oranzova.Name = "Standart_Oranzova"
        Me.Standart_Oranzova.Size = New System.Drawing.Size(181, 117)
        Me.Standart_Oranzova.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Standart_Oranzova.TabIndex = 15
        Me.Standart_Oranzova.TabStop = False
        Me.Standart_Oranzova.Visible = False
        '
        'Standart
        '
        Me.Standart.Image = CType(resources.GetObject("Standart.Image"), System.Drawing.Image)
        Me.Standart.Location = New System.Drawing.Point(18, 38)
        Me.Standart.Name = "Standart"
        Me.Standart.Size = New System.Drawing.Size(181, 117)
        Me.Standart.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Standart.TabIndex = 18
        Me.Standart.TabStop = False
        Me.Standart.Visible = False
        '
        'Seriove_Combo
        '
        Me.Seriove_Combo.FormattingEnabled = True
        Me.Seriove_Combo.Items.AddRange(New Object() {"Bílá", "Červená", "Modrá", "Oranžová", "Zelená", "Žlutá"})
        Me.Seriove_Combo.Location = New System.Drawing.Point(275, 8)
        Me.Seriove_Combo.Name = "Seriove_Combo"
        Me.Seriove_Combo.Size = New System.Drawing.Size(75, 21)
        Me.Seriove_Combo.TabIndex = 19
        Me.Seriove_Combo.Visible = False
        '
        'Paralelni_Combo
        '
        Me.Paralelni_Combo.FormattingEnabled = True
        Me.Paralelni_Combo.Items.AddRange(New Object() {"Bílá", "Červená", "Modrá", "Oranžová", "Zelená", "Žlutá"})
        Me.Paralelni_Combo.Location = New System.Drawing.Point(275, 8)
        Me.Paralelni_Combo.Name = "Paralelni_Combo"
        Me.Paralelni_Combo.Size = New System.Drawing.Size(75, 21)
        Me.Paralelni_Combo.TabIndex = 20
        Me.Paralelni_Combo.Visible = False
        '
        'Seriove_Bile
        '
        Me.Seriove_Bile.Image = CType(resources.GetObject("Seriove_Bile.Image"), System.Drawing.Image)
        Me.Seriove_Bile.Location = New System.Drawing.Point(18, 38)
        Me.Seriove_Bile.Name = "Seriove_Bile"
        Me.Seriove_Bile.Size = New System.Drawing.Size(181, 117)
        Me.Seriove_Bile.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Seriove_Bile.TabIndex = 21
        Me.Seriove_Bile.TabStop = False
        Me.Seriove_Bile.Visible = False
        '
        'Seriove_Cervene
        '
        Me.Seriove_Cervene.Image = CType(resources.GetObject("Seriove_Cervene.Image"), System.Drawing.Image)
        Me.Seriove_Cervene.Location = New System.Drawing.Point(18, 38)
        Me.Seriove_Cervene.Name = "Seriove_Cervene"
        Me.Seriove_Cervene.Size = New System.Drawing.Size(181, 117)
        Me.Seriove_Cervene.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Seriove_Cervene.TabIndex = 22
        Me.Seriove_Cervene.TabStop = False
        Me.Seriove_Cervene.Visible = False
        '
        'Seriove_Modre
        '
        Me.Seriove_Modre.Image = CType(resources.GetObject("Seriove_Modre.Image"), System.Drawing.Image)
        Me.Seriove_Modre.Location = New System.Drawing.Point(18, 38)
        Me.Seriove_Modre.Name = "Seriove_Modre"
        Me.Seriove_Modre.Size = New System.Drawing.Size(181, 117)
        Me.Seriove_Modre.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Seriove_Modre.TabIndex = 23
        Me.Seriove_Modre.TabStop = False
        Me.Seriove_Modre.Visible = False
        '
        'Seriove_Oranzove
        '
        Me.Seriove_Oranzove.Image = CType(resources.GetObject("Seriove_Oranzove.Image"), System.Drawing.Image)
        Me.Seriove_Oranzove.Location = New System.Drawing.Point(18, 38)
        Me.Seriove_Oranzove.Name = "Seriove_Oranzove"
        Me.Seriove_Oranzove.Size = New System.Drawing.Size(181, 117)
        Me.Seriove_Oranzove.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Seriove_Oranzove.TabIndex = 24
        Me.Seriove_Oranzove.TabStop = False
        Me.Seriove_Oranzove.Visible = False
        '
        'Seriove_Zelene
        '
        Me.Seriove_Zelene.Image = CType(resources.GetObject("Seriove_Zelene.Image"), System.Drawing.Image)
        Me.Seriove_Zelene.Location = New System.Drawing.Point(18, 38)
        Me.Seriove_Zelene.Name = "Seriove_Zelene"
        Me.Seriove_Zelene.Size = New System.Drawing.Size(181, 117)
        Me.Seriove_Zelene.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Seriove_Zelene.TabIndex = 25
        Me.Seriove_Zelene.TabStop = False
        Me.Seriove_Zelene.Visible = False
        '
        'Seriove_Zlute
        '
        Me.Seriove_Zlute.Image = CType(resources.GetObject("Seriove_Zlute.Image"), System.Drawing.Image)
        Me.Seriove_Zlute.Location = New System.Drawing.Point(18, 38)
        Me.Seriove_Zlute.Name = "Seriove_Zlute"
        Me.Seriove_Zlute.Size = New System.Drawing.Size(181, 117)
        Me.Seriove_Zlute.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Seriove_Zlute.TabIndex = 26
        Me.Seriove_Zlute.TabStop = False
        Me.Seriove_Zlute.Visible = False
        '
        'Seriove
        '
        Me.Seriove.Image = CType(resources.GetObject("Seriove.Image"), System.Drawing.Image)
        Me.Seriove.Location = New System.Drawing.Point(18, 38)
        Me.Seriove.Name = "Seriove"
        Me.Seriove.Size = New System.Drawing.Size(181, 117)
        Me.Seriove.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Seriove.TabIndex = 27
        Me.Seriove.TabStop = False
        Me.Seriove.Visible = False
        '
        'Paralelni_Bila
        '
        Me.Paralelni_Bila.Image = CType(resources.GetObject("Paralelni_Bila.Image"), System.Drawing.Image)
        Me.Paralelni_Bila.Location = New System.Drawing.Point(18, 38)
        Me.Paralelni_Bila.Name = "Paralelni_Bila"
        Me.Paralelni_Bila.Size = New System.Drawing.Size(181, 117)
        Me.Paralelni_Bila.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Paralelni_Bila.TabIndex = 28
        Me.Paralelni_Bila.TabStop = False
        Me.Paralelni_Bila.Visible = False
        '
        'Paralelni_Cervana
        '
        Me.Paralelni_Cervana.Image = CType(resources.GetObject("Paralelni_Cervana.Image"), System.Drawing.Image)
        Me.Paralelni_Cervana.Location = New System.Drawing.Point(18, 38)
        Me.Paralelni_Cervana.Name = "Paralelni_Cervana"
        Me.Paralelni_Cervana.Size = New System.Drawing.Size(181, 117)
        Me.Paralelni_Cervana.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Paralelni_Cervana.TabIndex = 29
        Me.Paralelni_Cervana.TabStop = False
        Me.Paralelni_Cervana.Visible = False
        '
        'Paralelni_Modra
        '
        Me.Paralelni_Modra.Image = CType(resources.GetObject("Paralelni_Modra.Image"), System.Drawing.Image)
        Me.Paralelni_Modra.Location = New System.Drawing.Point(18, 38)
        Me.Paralelni_Modra.Name = "Paralelni_Modra"
        Me.Paralelni_Modra.Size = New System.Drawing.Size(181, 117)
        Me.Paralelni_Modra.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Paralelni_Modra.TabIndex = 30
        Me.Paralelni_Modra.TabStop = False
        Me.Paralelni_Modra.Visible = False
        '
        'Paralelni_Oranzova
        '
        Me.Paralelni_Oranzova.Image = CType(resources.GetObject("Paralelni_Oranzova.Image"), System.Drawing.Image)
        Me.Paralelni_Oranzova.Location = New System.Drawing.Point(18, 38)
        Me.Paralelni_Oranzova.Name = "Paralelni_Oranzova"
        Me.Paralelni_Oranzova.Size = New System.Drawing.Size(181, 117)
        Me.Paralelni_Oranzova.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Paralelni_Oranzova.TabIndex = 31
        Me.Paralelni_Oranzova.TabStop = False
        Me.Paralelni_Oranzova.Visible = False
        '
        'Paralelni_Zelena
        '
        Me.Paralelni_Zelena.Image = CType(resources.GetObject("Paralelni_Zelena.Image"), System.Drawing.Image)
        Me.Paralelni_Zelena.Location = New System.Drawing.Point(18, 38)
        Me.Paralelni_Zelena.Name = "Paralelni_Zelena"
        Me.Paralelni_Zelena.Size = New System.Drawing.Size(181, 117)
        Me.Paralelni_Zelena.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Paralelni_Zelena.TabIndex = 32
        Me.Paralelni_Zelena.TabStop = False
        Me.Paralelni_Zelena.Visible = False
        '
        'Paralelni_Zluta
        '
        Me.Paralelni_Zluta.Image = CType(resources.GetObject("Paralelni_Zluta.Image"), System.Drawing.Image)
        Me.Paralelni_Zluta.Location = New System.Drawing.Point(18, 38)
        Me.Paralelni_Zluta.Name = "Paralelni_Zluta"
        Me.Paralelni_Zluta.Size = New System.Drawing.Size(181, 117)
        Me.Paralelni_Zluta.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Paralelni_Zluta.TabIndex = 33
        Me.Paralelni_Zluta.TabStop = False
        Me.Paralelni_Zluta.Visible = False
        '
        'Paralelni
        '
        Me.Paralelni.Image = CType(resources.GetObject("Paralelni.Image"), System.Drawing.Image)
        Me.Paralelni.Location = New System.Drawing.Point(18, 38)
        Me.Paralelni.Name = "Paralelni"
        Me.Paralelni.Size = New System.Drawing.Size(181, 117)
        Me.Paralelni.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Paralelni.TabIndex = 34
        Me.Paralelni.TabStop = False
        Me.Paralelni.Visible = False
        '
        'V_Zdroj
        '
        Me.V_Zdroj.AutoSize = True
        Me.V_Zdroj.Location = New System.Drawing.Point(52, 92)
        Me.V_Zdroj.Name = "V_Zdroj"
        Me.V_Zdroj.Size = New System.Drawing.Size(14, 13)
        Me.V_Zdroj.TabIndex = 35
        Me.V_Zdroj.Text = "V"
        Me.V_Zdroj.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(389, 38)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(23, 13)
        Me.Label3.TabIndex = 39
        Me.Label3.Text = "P ="
        Me.Label3.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(389, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(24, 13)
        Me.Label4.TabIndex = 40
        Me.Label4.Text = "R ="
        Me.Label4.Visible = False
        '
        'V_Zdroj_Text
        '
        Me.V_Zdroj_Text.Location = New System.Drawing.Point(13, 89)
        Me.V_Zdroj_Text.MaxLength = 4
        Me.V_Zdroj_Text.Name = "V_Zdroj_Text"
        Me.V_Zdroj_Text.Size = New System.Drawing.Size(34, 20)
        Me.V_Zdroj_Text.TabIndex = 41
        Me.V_Zdroj_Text.Text = "234"
        Me.V_Zdroj_Text.Visible = False
        '
        'U_LED
        '
        Me.U_LED.AutoSize = True
        Me.U_LED.Location = New System.Drawing.Point(218, 70)
        Me.U_LED.Name = "U_LED"
        Me.U_LED.Size = New System.Drawing.Size(24, 13)
        Me.U_LED.TabIndex = 42
        Me.U_LED.Text = "U ="
        Me.U_LED.Visible = False
        '
        'I_LED
        '
        Me.I_LED.AutoSize = True
        Me.I_LED.Location = New System.Drawing.Point(223, 92)
        Me.I_LED.Name = "I_LED"
        Me.I_LED.Size = New System.Drawing.Size(19, 13)
        Me.I_LED.TabIndex = 43
        Me.I_LED.Text = "I ="
        Me.I_LED.Visible = False
        '
        'Pocet_LED
        '
        Me.Pocet_LED.AutoSize = True
        Me.Pocet_LED.Location = New System.Drawing.Point(198, 114)
        Me.Pocet_LED.Name = "Pocet_LED"
        Me.Pocet_LED.Size = New System.Drawing.Size(44, 13)
        Me.Pocet_LED.TabIndex = 44
        Me.Pocet_LED.Text = "Počet ="
        Me.Pocet_LED.Visible = False
        '
        'U_LED_Text
        '
        Me.U_LED_Text.Location = New System.Drawing.Point(248, 67)
        Me.U_LED_Text.Name = "U_LED_Text"
        Me.U_LED_Text.Size = New System.Drawing.Size(49, 20)
        Me.U_LED_Text.TabIndex = 45
        Me.U_LED_Text.Text = "345"
        Me.U_LED_Text.Visible = False
        '
        'I_LED_Text
        '
        Me.I_LED_Text.Location = New System.Drawing.Point(248, 89)
        Me.I_LED_Text.Name = "I_LED_Text"
        Me.I_LED_Text.Size = New System.Drawing.Size(49, 20)
        Me.I_LED_Text.TabIndex = 46
        Me.I_LED_Text.Text = "23"
        Me.I_LED_Text.Visible = False
        '
        'Pocet_LED_Text
        '
        Me.Pocet_LED_Text.Location = New System.Drawing.Point(248, 111)
        Me.Pocet_LED_Text.Name = "Pocet_LED_Text"
        Me.Pocet_LED_Text.Size = New System.Drawing.Size(49, 20)
        Me.Pocet_LED_Text.TabIndex = 47
        Me.Pocet_LED_Text.Text = "345"
        Me.Pocet_LED_Text.Visible = False
        '
        'Seriovi_Vypocitej
        '
        Me.Seriovi_Vypocitej.Location = New System.Drawing.Point(13, 157)
        Me.Seriovi_Vypocitej.Name = "Seriovi_Vypocitej"
        Me.Seriovi_Vypocitej.Size = New System.Drawing.Size(337, 23)
        Me.Seriovi_Vypocitej.TabIndex = 48
        Me.Seriovi_Vypocitej.Text = "Vypočítej"
        Me.Seriovi_Vypocitej.UseVisualStyleBackColor = True
        Me.Seriovi_Vypocitej.Visible = False
        '
        'Paralelni_Vypocitej
        '
        Me.Paralelni_Vypocitej.Location = New System.Drawing.Point(13, 157)
        Me.Paralelni_Vypocitej.Name = "Paralelni_Vypocitej"
        Me.Paralelni_Vypocitej.Size = New System.Drawing.Size(337, 23)
        Me.Paralelni_Vypocitej.TabIndex = 49
        Me.Paralelni_Vypocitej.Text = "Vypočítej"
        Me.Paralelni_Vypocitej.UseVisualStyleBackColor = True
        Me.Paralelni_Vypocitej.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(303, 70)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(14, 13)
        Me.Label5.TabIndex = 50
        Me.Label5.Text = "V"
        Me.Label5.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(303, 92)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(22, 13)
        Me.Label6.TabIndex = 51
        Me.Label6.Text = "mA"
        Me.Label6.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(303, 114)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(19, 13)
        Me.Label7.TabIndex = 52
        Me.Label7.Text = "Ks"
        Me.Label7.Visible = False
        '
        'Odpor_Text
        '
        Me.Odpor_Text.AutoSize = True
        Me.Odpor_Text.Location = New System.Drawing.Point(56, 43)
        Me.Odpor_Text.Name = "Odpor_Text"
        Me.Odpor_Text.Size = New System.Drawing.Size(39, 13)
        Me.Odpor_Text.TabIndex = 53
        Me.Odpor_Text.Text = "Label8"
        Me.Odpor_Text.Visible = False
        '
        'Vikon_Text
        '
        Me.Vikon_Text.AutoSize = True
        Me.Vikon_Text.Location = New System.Drawing.Point(56, 60)
        Me.Vikon_Text.Name = "Vikon_Text"
        Me.Vikon_Text.Size = New System.Drawing.Size(39, 13)
        Me.Vikon_Text.TabIndex = 54
        Me.Vikon_Text.Text = "Label8"
        Me.Vikon_Text.Visible = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(194, 35)
        Me.Controls.Add(Me.Vikon_Text)
        Me.Controls.Add(Me.Odpor_Text)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Paralelni_Vypocitej)
        Me.Controls.Add(Me.Seriovi_Vypocitej)
        Me.Controls.Add(Me.Pocet_LED_Text)
        Me.Controls.Add(Me.I_LED_Text)
        Me.Controls.Add(Me.U_LED_Text)
        Me.Controls.Add(Me.Pocet_LED)
        Me.Controls.Add(Me.I_LED)
        Me.Controls.Add(Me.U_LED)
        Me.Controls.Add(Me.V_Zdroj_Text)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.V_Zdroj)
        Me.Controls.Add(Me.Paralelni)
        Me.Controls.Add(Me.Paralelni_Zluta)
        Me.Controls.Add(Me.Paralelni_Zelena)
        Me.Controls.Add(Me.Paralelni_Oranzova)
        Me.Controls.Add(Me.Paralelni_Modra)
        Me.Controls.Add(Me.Paralelni_Cervana)
        Me.Controls.Add(Me.Paralelni_Bila)
        Me.Controls.Add(Me.Seriove)
        Me.Controls.Add(Me.Seriove_Zlute)
        Me.Controls.Add(Me.Seriove_Zelene)
        Me.Controls.Add(Me.Seriove_Oranzove)
        Me.Controls.Add(Me.Seriove_Modre)
        Me.Controls.Add(Me.Seriove_Cervene)
        Me.Controls.Add(Me.Seriove_Bile)
        Me.Controls.Add(Me.Paralelni_Combo)
        Me.Controls.Add(Me.Seriove_Combo)
        Me.Controls.Add(Me.Standart)
        Me.Controls.Add(Me.Standart_Zluta)
        Me.Controls.Add(Me.Standart_Zelena)
        Me.Controls.Add(Me.Standart_Oranzova)
        Me.Controls.Add(Me.Standart_Modra)
        Me.Controls.Add(Me.Standart_Cervena)
        Me.Controls.Add(Me.Standartni_Combo)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Standart_Bila)
        Me.Controls.Add(Me.Standart_Vypocitej)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.ShowIcon = False
        Me.Text = "LED Kalkulačka"
        CType(Me.Standart_Bila, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Standart_Cervena, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Standart_Modra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Standart_Zluta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Standart_Zelena, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Standart_Oranzova, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Standart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Seriove_Bile, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Seriove_Cervene, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Seriove_Modre, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Seriove_Oranzove, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Seriove_Zelene, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Seriove_Zlute, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Seriove, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Paralelni_Bila, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Paralelni_Cervana, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Paralelni_Modra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Paralelni_Oranzova, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Paralelni_Zelena, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Paralelni_Zluta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Paralelni, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Standart_Vypocitej As System.Windows.Forms.Button
    Friend WithEvents Standart_Bila As System.Windows.Forms.PictureBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Standartni_Combo As System.Windows.Forms.ComboBox
    Friend WithEvents Standart_Cervena As System.Windows.Forms.PictureBox
    Friend WithEvents Standart_Modra As System.Windows.Forms.PictureBox
    Friend WithEvents Standart_Zluta As System.Windows.Forms.PictureBox
    Friend WithEvents Standart_Zelena As System.Windows.Forms.PictureBox
    Friend WithEvents Standart_Oranzova As System.Windows.Forms.PictureBox
    Friend WithEvents Standart As System.Windows.Forms.PictureBox
    Friend WithEvents Seriove_Combo As System.Windows.Forms.ComboBox
    Friend WithEvents Paralelni_Combo As System.Windows.Forms.ComboBox
    Friend WithEvents Seriove_Bile As System.Windows.Forms.PictureBox
    Friend WithEvents Seriove_Cervene As System.Windows.Forms.PictureBox
    Friend WithEvents Seriove_Modre As System.Windows.Forms.PictureBox
    Friend WithEvents Seriove_Oranzove As System.Windows.Forms.PictureBox
    Friend WithEvents Seriove_Zelene As System.Windows.Forms.PictureBox
    Friend WithEvents Seriove_Zlute As System.Windows.Forms.PictureBox
    Friend WithEvents Seriove As System.Windows.Forms.PictureBox
    Friend WithEvents Paralelni_Bila As System.Windows.Forms.PictureBox
    Friend WithEvents Paralelni_Cervana As System.Windows.Forms.PictureBox
    Friend WithEvents Paralelni_Modra As System.Windows.Forms.PictureBox
    Friend WithEvents Paralelni_Oranzova As System.Windows.Forms.PictureBox
    Friend WithEvents Paralelni_Zelena As System.Windows.Forms.PictureBox
    Friend WithEvents Paralelni_Zluta As System.Windows.Forms.PictureBox
    Friend WithEvents Paralelni As System.Windows.Forms.PictureBox
    Friend WithEvents V_Zdroj As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents V_Zdroj_Text As System.Windows.Forms.TextBox
    Friend WithEvents U_LED As System.Windows.Forms.Label
    Friend WithEvents I_LED As System.Windows.Forms.Label
    Friend WithEvents Pocet_LED As System.Windows.Forms.Label
    Friend WithEvents U_LED_Text As System.Windows.Forms.TextBox
    Friend WithEvents I_LED_Text As System.Windows.Forms.TextBox
    Friend WithEvents Pocet_LED_Text As System.Windows.Forms.TextBox
    Friend WithEvents Seriovi_Vypocitej As System.Windows.Forms.Button
    Friend WithEvents Paralelni_Vypocitej As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Odpor_Text As System.Windows.Forms.Label
    Friend WithEvents Vikon_Text As System.Windows.Forms.Label

End Class
