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
        Me.txtYA = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.BtnBilgi = New System.Windows.Forms.ToolStripSplitButton()
        Me.tarih = New System.Windows.Forms.ToolStripStatusLabel()
        Me.saat = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtPROJEADET = New System.Windows.Forms.TextBox()
        Me.CmbxYapiSiniflari = New System.Windows.Forms.ComboBox()
        Me.CmbxBirimFiyat = New System.Windows.Forms.ComboBox()
        Me.YapiSinifiKatsayilari = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.RB_Celik = New System.Windows.Forms.RadioButton()
        Me.RB_Betonarme = New System.Windows.Forms.RadioButton()
        Me.RB_Kagir = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RB_Derin = New System.Windows.Forms.RadioButton()
        Me.RB_Yüzeysel = New System.Windows.Forms.RadioButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.cbxFenniMesuliyet = New System.Windows.Forms.CheckBox()
        Me.cbxMETRAJ = New System.Windows.Forms.CheckBox()
        Me.cbxUYGULAMAPROJESI = New System.Windows.Forms.CheckBox()
        Me.cbxONPROJE = New System.Windows.Forms.CheckBox()
        Me.cbxONERI = New System.Windows.Forms.CheckBox()
        Me.CmbxYS = New System.Windows.Forms.ComboBox()
        Me.LBLBf = New System.Windows.Forms.Label()
        Me.timer_saat = New System.Windows.Forms.Timer(Me.components)
        Me.Btn_Hesap = New System.Windows.Forms.Button()
        Me.StatikList = New System.Windows.Forms.Label()
        Me.CmbxIller = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CmbxIlceler = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.bilgi = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.statiklistf = New System.Windows.Forms.TextBox()
        Me.stakdv = New System.Windows.Forms.TextBox()
        Me.FATTUT = New System.Windows.Forms.TextBox()
        Me.CmbxBFYILLARI = New System.Windows.Forms.ComboBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ChxBx_KarDurumu = New System.Windows.Forms.CheckBox()
        Me.TxtKDV = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.StatusStrip1.SuspendLayout()
        Me.YapiSinifiKatsayilari.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(68, 17)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Yapı sınıfı"
        '
        'txtYA
        '
        Me.txtYA.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtYA.Location = New System.Drawing.Point(12, 85)
        Me.txtYA.Name = "txtYA"
        Me.txtYA.Size = New System.Drawing.Size(114, 26)
        Me.txtYA.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 63)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 17)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Yapı alanı"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.Color.Blue
        Me.StatusStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BtnBilgi, Me.tarih, Me.saat})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 347)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(633, 26)
        Me.StatusStrip1.TabIndex = 99
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'BtnBilgi
        '
        Me.BtnBilgi.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.BtnBilgi.BackColor = System.Drawing.Color.White
        Me.BtnBilgi.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BtnBilgi.Image = CType(resources.GetObject("BtnBilgi.Image"), System.Drawing.Image)
        Me.BtnBilgi.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnBilgi.Name = "BtnBilgi"
        Me.BtnBilgi.Size = New System.Drawing.Size(36, 24)
        Me.BtnBilgi.Text = "Bilgi"
        Me.BtnBilgi.ToolTipText = "Güncelleme Bilgisi"
        '
        'tarih
        '
        Me.tarih.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.tarih.ForeColor = System.Drawing.Color.White
        Me.tarih.Name = "tarih"
        Me.tarih.Size = New System.Drawing.Size(55, 21)
        Me.tarih.Text = "Bugün:"
        '
        'saat
        '
        Me.saat.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold)
        Me.saat.ForeColor = System.Drawing.Color.White
        Me.saat.Name = "saat"
        Me.saat.Size = New System.Drawing.Size(41, 21)
        Me.saat.Text = "saat"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label3.Location = New System.Drawing.Point(194, 34)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(81, 17)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "Proje Adedi"
        '
        'txtPROJEADET
        '
        Me.txtPROJEADET.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtPROJEADET.Location = New System.Drawing.Point(197, 56)
        Me.txtPROJEADET.Name = "txtPROJEADET"
        Me.txtPROJEADET.Size = New System.Drawing.Size(78, 23)
        Me.txtPROJEADET.TabIndex = 2
        Me.txtPROJEADET.Text = "1"
        Me.txtPROJEADET.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CmbxYapiSiniflari
        '
        Me.CmbxYapiSiniflari.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.CmbxYapiSiniflari.FormattingEnabled = True
        Me.CmbxYapiSiniflari.Location = New System.Drawing.Point(15, 34)
        Me.CmbxYapiSiniflari.Name = "CmbxYapiSiniflari"
        Me.CmbxYapiSiniflari.Size = New System.Drawing.Size(85, 24)
        Me.CmbxYapiSiniflari.TabIndex = 0
        '
        'CmbxBirimFiyat
        '
        Me.CmbxBirimFiyat.FormattingEnabled = True
        Me.CmbxBirimFiyat.Location = New System.Drawing.Point(99, 4)
        Me.CmbxBirimFiyat.Name = "CmbxBirimFiyat"
        Me.CmbxBirimFiyat.Size = New System.Drawing.Size(85, 21)
        Me.CmbxBirimFiyat.TabIndex = 14
        Me.CmbxBirimFiyat.Visible = False
        '
        'YapiSinifiKatsayilari
        '
        Me.YapiSinifiKatsayilari.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.YapiSinifiKatsayilari.Controls.Add(Me.GroupBox3)
        Me.YapiSinifiKatsayilari.Controls.Add(Me.GroupBox1)
        Me.YapiSinifiKatsayilari.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.YapiSinifiKatsayilari.Location = New System.Drawing.Point(315, 6)
        Me.YapiSinifiKatsayilari.Name = "YapiSinifiKatsayilari"
        Me.YapiSinifiKatsayilari.Size = New System.Drawing.Size(318, 128)
        Me.YapiSinifiKatsayilari.TabIndex = 3
        Me.YapiSinifiKatsayilari.TabStop = False
        Me.YapiSinifiKatsayilari.Text = "Yapı Sınıfı Katsayıları"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox3.Controls.Add(Me.RB_Celik)
        Me.GroupBox3.Controls.Add(Me.RB_Betonarme)
        Me.GroupBox3.Controls.Add(Me.RB_Kagir)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(6, 29)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(150, 90)
        Me.GroupBox3.TabIndex = 4
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Taşıyıcı Sistem Yapısı"
        '
        'RB_Celik
        '
        Me.RB_Celik.AutoSize = True
        Me.RB_Celik.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.RB_Celik.Location = New System.Drawing.Point(7, 65)
        Me.RB_Celik.Name = "RB_Celik"
        Me.RB_Celik.Size = New System.Drawing.Size(56, 21)
        Me.RB_Celik.TabIndex = 96
        Me.RB_Celik.TabStop = True
        Me.RB_Celik.Text = "Çelik"
        Me.RB_Celik.UseVisualStyleBackColor = True
        '
        'RB_Betonarme
        '
        Me.RB_Betonarme.AutoSize = True
        Me.RB_Betonarme.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.RB_Betonarme.Location = New System.Drawing.Point(6, 42)
        Me.RB_Betonarme.Name = "RB_Betonarme"
        Me.RB_Betonarme.Size = New System.Drawing.Size(95, 21)
        Me.RB_Betonarme.TabIndex = 89
        Me.RB_Betonarme.TabStop = True
        Me.RB_Betonarme.Text = "Betonarme"
        Me.RB_Betonarme.UseVisualStyleBackColor = True
        '
        'RB_Kagir
        '
        Me.RB_Kagir.AutoSize = True
        Me.RB_Kagir.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.RB_Kagir.Location = New System.Drawing.Point(6, 19)
        Me.RB_Kagir.Name = "RB_Kagir"
        Me.RB_Kagir.Size = New System.Drawing.Size(59, 21)
        Me.RB_Kagir.TabIndex = 95
        Me.RB_Kagir.TabStop = True
        Me.RB_Kagir.Text = "Kâgir"
        Me.RB_Kagir.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.GroupBox1.Controls.Add(Me.RB_Derin)
        Me.GroupBox1.Controls.Add(Me.RB_Yüzeysel)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(162, 29)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(102, 90)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Temel Sistemi"
        '
        'RB_Derin
        '
        Me.RB_Derin.AutoSize = True
        Me.RB_Derin.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.RB_Derin.Location = New System.Drawing.Point(6, 42)
        Me.RB_Derin.Name = "RB_Derin"
        Me.RB_Derin.Size = New System.Drawing.Size(60, 21)
        Me.RB_Derin.TabIndex = 90
        Me.RB_Derin.TabStop = True
        Me.RB_Derin.Text = "Derin"
        Me.RB_Derin.UseVisualStyleBackColor = True
        '
        'RB_Yüzeysel
        '
        Me.RB_Yüzeysel.AutoSize = True
        Me.RB_Yüzeysel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.RB_Yüzeysel.Location = New System.Drawing.Point(6, 19)
        Me.RB_Yüzeysel.Name = "RB_Yüzeysel"
        Me.RB_Yüzeysel.Size = New System.Drawing.Size(83, 21)
        Me.RB_Yüzeysel.TabIndex = 993
        Me.RB_Yüzeysel.TabStop = True
        Me.RB_Yüzeysel.Text = "Yüzeysel"
        Me.RB_Yüzeysel.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox2.Controls.Add(Me.cbxFenniMesuliyet)
        Me.GroupBox2.Controls.Add(Me.cbxMETRAJ)
        Me.GroupBox2.Controls.Add(Me.cbxUYGULAMAPROJESI)
        Me.GroupBox2.Controls.Add(Me.cbxONPROJE)
        Me.GroupBox2.Controls.Add(Me.cbxONERI)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(312, 152)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(321, 138)
        Me.GroupBox2.TabIndex = 6
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "İNŞAAT MÜHENDİSLİĞİ HİZMET BÖLÜMLERİ"
        '
        'cbxFenniMesuliyet
        '
        Me.cbxFenniMesuliyet.AutoSize = True
        Me.cbxFenniMesuliyet.Location = New System.Drawing.Point(15, 113)
        Me.cbxFenniMesuliyet.Name = "cbxFenniMesuliyet"
        Me.cbxFenniMesuliyet.Size = New System.Drawing.Size(125, 21)
        Me.cbxFenniMesuliyet.TabIndex = 94
        Me.cbxFenniMesuliyet.Text = "Fenni Mesuliyet"
        Me.cbxFenniMesuliyet.UseVisualStyleBackColor = True
        '
        'cbxMETRAJ
        '
        Me.cbxMETRAJ.AutoSize = True
        Me.cbxMETRAJ.Location = New System.Drawing.Point(15, 90)
        Me.cbxMETRAJ.Name = "cbxMETRAJ"
        Me.cbxMETRAJ.Size = New System.Drawing.Size(240, 21)
        Me.cbxMETRAJ.TabIndex = 98
        Me.cbxMETRAJ.Text = "Metraj (kalıp, demir, beton, duvar)"
        Me.cbxMETRAJ.UseVisualStyleBackColor = True
        '
        'cbxUYGULAMAPROJESI
        '
        Me.cbxUYGULAMAPROJESI.AutoSize = True
        Me.cbxUYGULAMAPROJESI.Checked = True
        Me.cbxUYGULAMAPROJESI.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbxUYGULAMAPROJESI.Location = New System.Drawing.Point(15, 67)
        Me.cbxUYGULAMAPROJESI.Name = "cbxUYGULAMAPROJESI"
        Me.cbxUYGULAMAPROJESI.Size = New System.Drawing.Size(216, 21)
        Me.cbxUYGULAMAPROJESI.TabIndex = 91
        Me.cbxUYGULAMAPROJESI.Text = "Uygulama Projesi ve Detayları"
        Me.cbxUYGULAMAPROJESI.UseVisualStyleBackColor = True
        '
        'cbxONPROJE
        '
        Me.cbxONPROJE.AutoSize = True
        Me.cbxONPROJE.Location = New System.Drawing.Point(15, 44)
        Me.cbxONPROJE.Name = "cbxONPROJE"
        Me.cbxONPROJE.Size = New System.Drawing.Size(83, 21)
        Me.cbxONPROJE.TabIndex = 97
        Me.cbxONPROJE.Text = "Ön Proje"
        Me.cbxONPROJE.UseVisualStyleBackColor = True
        '
        'cbxONERI
        '
        Me.cbxONERI.AutoSize = True
        Me.cbxONERI.Location = New System.Drawing.Point(15, 21)
        Me.cbxONERI.Name = "cbxONERI"
        Me.cbxONERI.Size = New System.Drawing.Size(113, 21)
        Me.cbxONERI.TabIndex = 96
        Me.cbxONERI.Text = "Öneri Raporu"
        Me.cbxONERI.UseVisualStyleBackColor = True
        '
        'CmbxYS
        '
        Me.CmbxYS.FormattingEnabled = True
        Me.CmbxYS.Location = New System.Drawing.Point(190, 6)
        Me.CmbxYS.Name = "CmbxYS"
        Me.CmbxYS.Size = New System.Drawing.Size(85, 21)
        Me.CmbxYS.TabIndex = 17
        Me.CmbxYS.Visible = False
        '
        'LBLBf
        '
        Me.LBLBf.AutoSize = True
        Me.LBLBf.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.LBLBf.Location = New System.Drawing.Point(106, 35)
        Me.LBLBf.Name = "LBLBf"
        Me.LBLBf.Size = New System.Drawing.Size(73, 17)
        Me.LBLBf.TabIndex = 18
        Me.LBLBf.Text = "750 TL/m²"
        '
        'timer_saat
        '
        Me.timer_saat.Enabled = True
        Me.timer_saat.Interval = 1000
        '
        'Btn_Hesap
        '
        Me.Btn_Hesap.BackColor = System.Drawing.Color.MediumPurple
        Me.Btn_Hesap.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Btn_Hesap.ForeColor = System.Drawing.Color.White
        Me.Btn_Hesap.Location = New System.Drawing.Point(12, 171)
        Me.Btn_Hesap.Name = "Btn_Hesap"
        Me.Btn_Hesap.Size = New System.Drawing.Size(263, 34)
        Me.Btn_Hesap.TabIndex = 7
        Me.Btn_Hesap.Text = "HESAPLA*"
        Me.Btn_Hesap.UseVisualStyleBackColor = False
        '
        'StatikList
        '
        Me.StatikList.AutoSize = True
        Me.StatikList.Location = New System.Drawing.Point(140, 56)
        Me.StatikList.Name = "StatikList"
        Me.StatikList.Size = New System.Drawing.Size(39, 13)
        Me.StatikList.TabIndex = 6
        Me.StatikList.Text = "Label4"
        Me.StatikList.Visible = False
        '
        'CmbxIller
        '
        Me.CmbxIller.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.CmbxIller.FormattingEnabled = True
        Me.CmbxIller.Location = New System.Drawing.Point(12, 137)
        Me.CmbxIller.Name = "CmbxIller"
        Me.CmbxIller.Size = New System.Drawing.Size(133, 24)
        Me.CmbxIller.TabIndex = 100
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label4.Location = New System.Drawing.Point(9, 115)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(185, 17)
        Me.Label4.TabIndex = 101
        Me.Label4.Text = "Proje İli                         İlçesi"
        '
        'CmbxIlceler
        '
        Me.CmbxIlceler.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.CmbxIlceler.FormattingEnabled = True
        Me.CmbxIlceler.Location = New System.Drawing.Point(151, 137)
        Me.CmbxIlceler.Name = "CmbxIlceler"
        Me.CmbxIlceler.Size = New System.Drawing.Size(124, 24)
        Me.CmbxIlceler.TabIndex = 102
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label5.Location = New System.Drawing.Point(12, 217)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(110, 25)
        Me.Label5.TabIndex = 103
        Me.Label5.Text = "Liste Fiyatı:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label7.Location = New System.Drawing.Point(10, 247)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(84, 25)
        Me.Label7.TabIndex = 105
        Me.Label7.Text = "KDV (%"
        '
        'bilgi
        '
        Me.bilgi.Enabled = False
        Me.bilgi.Location = New System.Drawing.Point(12, 324)
        Me.bilgi.Name = "bilgi"
        Me.bilgi.Size = New System.Drawing.Size(618, 20)
        Me.bilgi.TabIndex = 107
        Me.bilgi.Text = "Hesapla butonuna basıldıktan sonra hesapta kullanılan katsayılar burada gösteril" & _
    "ir."
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label8.Location = New System.Drawing.Point(10, 282)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(142, 25)
        Me.Label8.TabIndex = 108
        Me.Label8.Text = "FATURA TUT."
        '
        'statiklistf
        '
        Me.statiklistf.Enabled = False
        Me.statiklistf.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.statiklistf.Location = New System.Drawing.Point(151, 214)
        Me.statiklistf.Name = "statiklistf"
        Me.statiklistf.Size = New System.Drawing.Size(124, 29)
        Me.statiklistf.TabIndex = 110
        Me.statiklistf.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'stakdv
        '
        Me.stakdv.Enabled = False
        Me.stakdv.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.stakdv.Location = New System.Drawing.Point(151, 246)
        Me.stakdv.Name = "stakdv"
        Me.stakdv.Size = New System.Drawing.Size(124, 29)
        Me.stakdv.TabIndex = 111
        Me.stakdv.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'FATTUT
        '
        Me.FATTUT.Enabled = False
        Me.FATTUT.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.FATTUT.Location = New System.Drawing.Point(151, 278)
        Me.FATTUT.Name = "FATTUT"
        Me.FATTUT.Size = New System.Drawing.Size(124, 29)
        Me.FATTUT.TabIndex = 112
        Me.FATTUT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CmbxBFYILLARI
        '
        Me.CmbxBFYILLARI.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.CmbxBFYILLARI.FormattingEnabled = True
        Me.CmbxBFYILLARI.Location = New System.Drawing.Point(154, 82)
        Me.CmbxBFYILLARI.Name = "CmbxBFYILLARI"
        Me.CmbxBFYILLARI.Size = New System.Drawing.Size(121, 32)
        Me.CmbxBFYILLARI.Sorted = True
        Me.CmbxBFYILLARI.TabIndex = 113
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip1.ToolTipTitle = "Bilgi"
        '
        'ChxBx_KarDurumu
        '
        Me.ChxBx_KarDurumu.AutoSize = True
        Me.ChxBx_KarDurumu.Checked = True
        Me.ChxBx_KarDurumu.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChxBx_KarDurumu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ChxBx_KarDurumu.ForeColor = System.Drawing.Color.Red
        Me.ChxBx_KarDurumu.Location = New System.Drawing.Point(315, 301)
        Me.ChxBx_KarDurumu.Name = "ChxBx_KarDurumu"
        Me.ChxBx_KarDurumu.Size = New System.Drawing.Size(287, 19)
        Me.ChxBx_KarDurumu.TabIndex = 114
        Me.ChxBx_KarDurumu.Text = "*Müteahhit karı ve genel giderleri hesaba katma"
        Me.ChxBx_KarDurumu.UseVisualStyleBackColor = True
        '
        'TxtKDV
        '
        Me.TxtKDV.AcceptsReturn = True
        Me.TxtKDV.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TxtKDV.Location = New System.Drawing.Point(90, 247)
        Me.TxtKDV.Name = "TxtKDV"
        Me.TxtKDV.Size = New System.Drawing.Size(36, 29)
        Me.TxtKDV.TabIndex = 115
        Me.TxtKDV.Text = "20"
        Me.TxtKDV.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label6.Location = New System.Drawing.Point(127, 247)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(19, 25)
        Me.Label6.TabIndex = 116
        Me.Label6.Text = ")"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ClientSize = New System.Drawing.Size(633, 373)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TxtKDV)
        Me.Controls.Add(Me.ChxBx_KarDurumu)
        Me.Controls.Add(Me.CmbxBFYILLARI)
        Me.Controls.Add(Me.FATTUT)
        Me.Controls.Add(Me.stakdv)
        Me.Controls.Add(Me.statiklistf)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.bilgi)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.CmbxIlceler)
        Me.Controls.Add(Me.CmbxIller)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.StatikList)
        Me.Controls.Add(Me.Btn_Hesap)
        Me.Controls.Add(Me.LBLBf)
        Me.Controls.Add(Me.CmbxYS)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.YapiSinifiKatsayilari)
        Me.Controls.Add(Me.CmbxBirimFiyat)
        Me.Controls.Add(Me.CmbxYapiSiniflari)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtPROJEADET)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtYA)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "İMO Fiyat   Ver. 1.0"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.YapiSinifiKatsayilari.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtYA As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents tarih As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtPROJEADET As System.Windows.Forms.TextBox
    Friend WithEvents CmbxYapiSiniflari As System.Windows.Forms.ComboBox
    Friend WithEvents CmbxBirimFiyat As System.Windows.Forms.ComboBox
    Friend WithEvents YapiSinifiKatsayilari As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents RB_Celik As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Betonarme As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Kagir As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Derin As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Yüzeysel As System.Windows.Forms.RadioButton
    Friend WithEvents CmbxYS As System.Windows.Forms.ComboBox
    Friend WithEvents LBLBf As System.Windows.Forms.Label
    Friend WithEvents cbxFenniMesuliyet As System.Windows.Forms.CheckBox
    Friend WithEvents cbxMETRAJ As System.Windows.Forms.CheckBox
    Friend WithEvents cbxUYGULAMAPROJESI As System.Windows.Forms.CheckBox
    Friend WithEvents cbxONPROJE As System.Windows.Forms.CheckBox
    Friend WithEvents cbxONERI As System.Windows.Forms.CheckBox
    Friend WithEvents saat As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents timer_saat As System.Windows.Forms.Timer
    Friend WithEvents Btn_Hesap As System.Windows.Forms.Button
    Friend WithEvents StatikList As System.Windows.Forms.Label
    Friend WithEvents CmbxIller As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CmbxIlceler As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents bilgi As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents statiklistf As System.Windows.Forms.TextBox
    Friend WithEvents stakdv As System.Windows.Forms.TextBox
    Friend WithEvents FATTUT As System.Windows.Forms.TextBox
    Friend WithEvents CmbxBFYILLARI As System.Windows.Forms.ComboBox
    Friend WithEvents BtnBilgi As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ChxBx_KarDurumu As System.Windows.Forms.CheckBox
    Friend WithEvents TxtKDV As TextBox
    Friend WithEvents Label6 As Label
End Class
