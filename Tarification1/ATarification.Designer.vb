<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ATarification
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
        Dim TxtPeriodeDeMECLabel As System.Windows.Forms.Label
        Dim DtpacquisationLabel As System.Windows.Forms.Label
        Dim TxtPeriodeACLabel As System.Windows.Forms.Label
        Dim DtpMecLabel As System.Windows.Forms.Label
        Dim DtpPermisLabel As System.Windows.Forms.Label
        Dim TxtLieuDeNaissanceLabel As System.Windows.Forms.Label
        Dim TxtDomicileLabel As System.Windows.Forms.Label
        Dim TxtPeriodeLabel As System.Windows.Forms.Label
        Dim UserNameLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ATarification))
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Lblcheveux = New System.Windows.Forms.Label()
        Me.lblMarque = New System.Windows.Forms.Label()
        Me.Cbocheveuxx = New System.Windows.Forms.ComboBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.BtnPeriAC = New System.Windows.Forms.Button()
        Me.BtnPeriMEC = New System.Windows.Forms.Button()
        Me.TxtPeriodeACx = New System.Windows.Forms.TextBox()
        Me.TxtPeriodeDeMECx = New System.Windows.Forms.TextBox()
        Me.Dtpacquisationx = New System.Windows.Forms.DateTimePicker()
        Me.DtpMecx = New System.Windows.Forms.DateTimePicker()
        Me.TxtMarquex = New System.Windows.Forms.TextBox()
        Me.UserName = New System.Windows.Forms.TextBox()
        Me.Pass1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.txtPercentage = New System.Windows.Forms.TextBox()
        Me.lbldiscount = New System.Windows.Forms.Label()
        Me.lblPrice = New System.Windows.Forms.Label()
        Me.PricesTextBox = New System.Windows.Forms.TextBox()
        Me.PriceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PricesDataSet = New Tarification1.PricesDataSet1()
        Me.lblChange = New System.Windows.Forms.Label()
        Me.lblCash = New System.Windows.Forms.Label()
        Me.Cashx = New System.Windows.Forms.TextBox()
        Me.lblReduction = New System.Windows.Forms.Label()
        Me.lblPrixaPayer = New System.Windows.Forms.Label()
        Me.Changex = New System.Windows.Forms.TextBox()
        Me.TxtPrixaPayerx = New System.Windows.Forms.TextBox()
        Me.TxtReductionx = New System.Windows.Forms.TextBox()
        Me.CmdCal = New System.Windows.Forms.Button()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Trouver = New System.Windows.Forms.TextBox()
        Me.BtnFind = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Home = New System.Windows.Forms.Button()
        Me.BtnNext = New System.Windows.Forms.Button()
        Me.BtnPrevious = New System.Windows.Forms.Button()
        Me.Add = New System.Windows.Forms.Button()
        Me.Save = New System.Windows.Forms.Button()
        Me.BtnDelete = New System.Windows.Forms.Button()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.cmddetails = New System.Windows.Forms.Button()
        Me.BtnCompute = New System.Windows.Forms.Button()
        Me.BtnPriceSet = New System.Windows.Forms.Button()
        Me.BtnPrint = New System.Windows.Forms.Button()
        Me.BtnCalculer = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.AnimationBar = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.TimeControl = New System.Windows.Forms.Label()
        Me.dlgPreview = New System.Windows.Forms.PrintPreviewDialog()
        Me.TxtNomx = New System.Windows.Forms.TextBox()
        Me.TxtPrenomTextBox = New System.Windows.Forms.TextBox()
        Me.DtpNaissancex = New System.Windows.Forms.DateTimePicker()
        Me.DtpPermisx = New System.Windows.Forms.DateTimePicker()
        Me.TxtLieuDeNaissancex = New System.Windows.Forms.TextBox()
        Me.TxtAddressPostalx = New System.Windows.Forms.TextBox()
        Me.TxtDomicilex = New System.Windows.Forms.TextBox()
        Me.TxtPortablex = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lblAge = New System.Windows.Forms.Label()
        Me.CboSexLabel = New System.Windows.Forms.Label()
        Me.cboSexx = New System.Windows.Forms.ComboBox()
        Me.BtnPeriode = New System.Windows.Forms.Button()
        Me.BtnAge = New System.Windows.Forms.Button()
        Me.TxtPeriodex = New System.Windows.Forms.TextBox()
        Me.TxtAgex = New System.Windows.Forms.TextBox()
        Me.lblNom = New System.Windows.Forms.Label()
        Me.lblPrenom = New System.Windows.Forms.Label()
        Me.lbldateNaissance = New System.Windows.Forms.Label()
        Me.lblAddress = New System.Windows.Forms.Label()
        Me.lblContact = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.Tele = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Addresse = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CompanyName = New System.Windows.Forms.TextBox()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.CustomerCare = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.CustomerMessage = New System.Windows.Forms.TextBox()
        Me.PriceTableAdapter = New Tarification1.PricesDataSetTableAdapters.PriceTableAdapter()
        Me.TableAdapterManager = New Tarification1.PricesDataSetTableAdapters.TableAdapterManager()
        TxtPeriodeDeMECLabel = New System.Windows.Forms.Label()
        DtpacquisationLabel = New System.Windows.Forms.Label()
        TxtPeriodeACLabel = New System.Windows.Forms.Label()
        DtpMecLabel = New System.Windows.Forms.Label()
        DtpPermisLabel = New System.Windows.Forms.Label()
        TxtLieuDeNaissanceLabel = New System.Windows.Forms.Label()
        TxtDomicileLabel = New System.Windows.Forms.Label()
        TxtPeriodeLabel = New System.Windows.Forms.Label()
        UserNameLabel = New System.Windows.Forms.Label()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.Pass1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.PriceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PricesDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.SuspendLayout()
        '
        'TxtPeriodeDeMECLabel
        '
        TxtPeriodeDeMECLabel.AutoSize = True
        TxtPeriodeDeMECLabel.Location = New System.Drawing.Point(5, 13)
        TxtPeriodeDeMECLabel.Name = "TxtPeriodeDeMECLabel"
        TxtPeriodeDeMECLabel.Size = New System.Drawing.Size(89, 13)
        TxtPeriodeDeMECLabel.TabIndex = 0
        TxtPeriodeDeMECLabel.Text = "Periode De MEC:"
        '
        'DtpacquisationLabel
        '
        DtpacquisationLabel.AutoSize = True
        DtpacquisationLabel.Location = New System.Drawing.Point(16, 108)
        DtpacquisationLabel.Name = "DtpacquisationLabel"
        DtpacquisationLabel.Size = New System.Drawing.Size(98, 13)
        DtpacquisationLabel.TabIndex = 6
        DtpacquisationLabel.Text = "Date d'acquisation:"
        '
        'TxtPeriodeACLabel
        '
        TxtPeriodeACLabel.AutoSize = True
        TxtPeriodeACLabel.Location = New System.Drawing.Point(5, 44)
        TxtPeriodeACLabel.Name = "TxtPeriodeACLabel"
        TxtPeriodeACLabel.Size = New System.Drawing.Size(63, 13)
        TxtPeriodeACLabel.TabIndex = 2
        TxtPeriodeACLabel.Text = "Periode AC:"
        '
        'DtpMecLabel
        '
        DtpMecLabel.AutoSize = True
        DtpMecLabel.Location = New System.Drawing.Point(16, 81)
        DtpMecLabel.Name = "DtpMecLabel"
        DtpMecLabel.Size = New System.Drawing.Size(72, 13)
        DtpMecLabel.TabIndex = 4
        DtpMecLabel.Text = "Date de Mec:"
        '
        'DtpPermisLabel
        '
        DtpPermisLabel.AutoSize = True
        DtpPermisLabel.Location = New System.Drawing.Point(11, 117)
        DtpPermisLabel.Name = "DtpPermisLabel"
        DtpPermisLabel.Size = New System.Drawing.Size(85, 13)
        DtpPermisLabel.TabIndex = 6
        DtpPermisLabel.Text = "Dete du  Permis:"
        '
        'TxtLieuDeNaissanceLabel
        '
        TxtLieuDeNaissanceLabel.AutoSize = True
        TxtLieuDeNaissanceLabel.Location = New System.Drawing.Point(11, 147)
        TxtLieuDeNaissanceLabel.Name = "TxtLieuDeNaissanceLabel"
        TxtLieuDeNaissanceLabel.Size = New System.Drawing.Size(103, 13)
        TxtLieuDeNaissanceLabel.TabIndex = 8
        TxtLieuDeNaissanceLabel.Text = " Lieu De Naissance:"
        '
        'TxtDomicileLabel
        '
        TxtDomicileLabel.AutoSize = True
        TxtDomicileLabel.Location = New System.Drawing.Point(275, 147)
        TxtDomicileLabel.Name = "TxtDomicileLabel"
        TxtDomicileLabel.Size = New System.Drawing.Size(53, 13)
        TxtDomicileLabel.TabIndex = 12
        TxtDomicileLabel.Text = " Domicile:"
        '
        'TxtPeriodeLabel
        '
        TxtPeriodeLabel.AutoSize = True
        TxtPeriodeLabel.Location = New System.Drawing.Point(16, 91)
        TxtPeriodeLabel.Name = "TxtPeriodeLabel"
        TxtPeriodeLabel.Size = New System.Drawing.Size(46, 13)
        TxtPeriodeLabel.TabIndex = 4
        TxtPeriodeLabel.Text = "Periode:"
        '
        'UserNameLabel
        '
        UserNameLabel.AutoSize = True
        UserNameLabel.Location = New System.Drawing.Point(15, 20)
        UserNameLabel.Name = "UserNameLabel"
        UserNameLabel.Size = New System.Drawing.Size(63, 13)
        UserNameLabel.TabIndex = 42
        UserNameLabel.Text = "User Name:"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Lblcheveux)
        Me.GroupBox3.Controls.Add(Me.lblMarque)
        Me.GroupBox3.Controls.Add(Me.Cbocheveuxx)
        Me.GroupBox3.Controls.Add(Me.GroupBox4)
        Me.GroupBox3.Controls.Add(DtpacquisationLabel)
        Me.GroupBox3.Controls.Add(Me.Dtpacquisationx)
        Me.GroupBox3.Controls.Add(DtpMecLabel)
        Me.GroupBox3.Controls.Add(Me.DtpMecx)
        Me.GroupBox3.Controls.Add(Me.TxtMarquex)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 234)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(491, 136)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Model du vehicule"
        '
        'Lblcheveux
        '
        Me.Lblcheveux.AutoSize = True
        Me.Lblcheveux.Location = New System.Drawing.Point(16, 49)
        Me.Lblcheveux.Name = "Lblcheveux"
        Me.Lblcheveux.Size = New System.Drawing.Size(60, 13)
        Me.Lblcheveux.TabIndex = 11
        Me.Lblcheveux.Text = "N Cheveux"
        '
        'lblMarque
        '
        Me.lblMarque.AutoSize = True
        Me.lblMarque.Location = New System.Drawing.Point(16, 19)
        Me.lblMarque.Name = "lblMarque"
        Me.lblMarque.Size = New System.Drawing.Size(43, 13)
        Me.lblMarque.TabIndex = 10
        Me.lblMarque.Text = "Marque"
        '
        'Cbocheveuxx
        '
        Me.Cbocheveuxx.FormattingEnabled = True
        Me.Cbocheveuxx.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20"})
        Me.Cbocheveuxx.Location = New System.Drawing.Point(82, 46)
        Me.Cbocheveuxx.Name = "Cbocheveuxx"
        Me.Cbocheveuxx.Size = New System.Drawing.Size(112, 21)
        Me.Cbocheveuxx.TabIndex = 16
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.BtnPeriAC)
        Me.GroupBox4.Controls.Add(Me.BtnPeriMEC)
        Me.GroupBox4.Controls.Add(TxtPeriodeACLabel)
        Me.GroupBox4.Controls.Add(Me.TxtPeriodeACx)
        Me.GroupBox4.Controls.Add(TxtPeriodeDeMECLabel)
        Me.GroupBox4.Controls.Add(Me.TxtPeriodeDeMECx)
        Me.GroupBox4.Location = New System.Drawing.Point(262, 59)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(214, 71)
        Me.GroupBox4.TabIndex = 8
        Me.GroupBox4.TabStop = False
        '
        'BtnPeriAC
        '
        Me.BtnPeriAC.Location = New System.Drawing.Point(166, 42)
        Me.BtnPeriAC.Name = "BtnPeriAC"
        Me.BtnPeriAC.Size = New System.Drawing.Size(30, 21)
        Me.BtnPeriAC.TabIndex = 23
        Me.BtnPeriAC.Text = "="
        Me.BtnPeriAC.UseVisualStyleBackColor = True
        '
        'BtnPeriMEC
        '
        Me.BtnPeriMEC.Location = New System.Drawing.Point(166, 10)
        Me.BtnPeriMEC.Name = "BtnPeriMEC"
        Me.BtnPeriMEC.Size = New System.Drawing.Size(30, 23)
        Me.BtnPeriMEC.TabIndex = 22
        Me.BtnPeriMEC.Text = "="
        Me.BtnPeriMEC.UseVisualStyleBackColor = True
        '
        'TxtPeriodeACx
        '
        Me.TxtPeriodeACx.Location = New System.Drawing.Point(93, 42)
        Me.TxtPeriodeACx.Name = "TxtPeriodeACx"
        Me.TxtPeriodeACx.Size = New System.Drawing.Size(50, 20)
        Me.TxtPeriodeACx.TabIndex = 21
        '
        'TxtPeriodeDeMECx
        '
        Me.TxtPeriodeDeMECx.Location = New System.Drawing.Point(94, 10)
        Me.TxtPeriodeDeMECx.Name = "TxtPeriodeDeMECx"
        Me.TxtPeriodeDeMECx.Size = New System.Drawing.Size(49, 20)
        Me.TxtPeriodeDeMECx.TabIndex = 19
        '
        'Dtpacquisationx
        '
        Me.Dtpacquisationx.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtpacquisationx.Location = New System.Drawing.Point(123, 108)
        Me.Dtpacquisationx.Name = "Dtpacquisationx"
        Me.Dtpacquisationx.Size = New System.Drawing.Size(132, 20)
        Me.Dtpacquisationx.TabIndex = 18
        '
        'DtpMecx
        '
        Me.DtpMecx.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DtpMecx.Location = New System.Drawing.Point(123, 75)
        Me.DtpMecx.Name = "DtpMecx"
        Me.DtpMecx.Size = New System.Drawing.Size(132, 20)
        Me.DtpMecx.TabIndex = 17
        '
        'TxtMarquex
        '
        Me.TxtMarquex.Location = New System.Drawing.Point(82, 16)
        Me.TxtMarquex.Name = "TxtMarquex"
        Me.TxtMarquex.Size = New System.Drawing.Size(112, 20)
        Me.TxtMarquex.TabIndex = 15
        '
        'UserName
        '
        Me.UserName.Location = New System.Drawing.Point(84, 17)
        Me.UserName.Name = "UserName"
        Me.UserName.Size = New System.Drawing.Size(109, 20)
        Me.UserName.TabIndex = 43
        '
        'Pass1BindingSource
        '
        Me.Pass1BindingSource.DataMember = "Pass1"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.txtPercentage)
        Me.GroupBox5.Controls.Add(Me.lbldiscount)
        Me.GroupBox5.Controls.Add(Me.lblPrice)
        Me.GroupBox5.Controls.Add(Me.PricesTextBox)
        Me.GroupBox5.Controls.Add(Me.lblChange)
        Me.GroupBox5.Controls.Add(Me.lblCash)
        Me.GroupBox5.Controls.Add(Me.Cashx)
        Me.GroupBox5.Controls.Add(Me.lblReduction)
        Me.GroupBox5.Controls.Add(Me.lblPrixaPayer)
        Me.GroupBox5.Controls.Add(Me.Changex)
        Me.GroupBox5.Controls.Add(Me.TxtPrixaPayerx)
        Me.GroupBox5.Controls.Add(Me.TxtReductionx)
        Me.GroupBox5.Location = New System.Drawing.Point(12, 376)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(496, 111)
        Me.GroupBox5.TabIndex = 18
        Me.GroupBox5.TabStop = False
        '
        'txtPercentage
        '
        Me.txtPercentage.Location = New System.Drawing.Point(109, 45)
        Me.txtPercentage.Name = "txtPercentage"
        Me.txtPercentage.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtPercentage.Size = New System.Drawing.Size(117, 20)
        Me.txtPercentage.TabIndex = 42
        '
        'lbldiscount
        '
        Me.lbldiscount.AutoSize = True
        Me.lbldiscount.Location = New System.Drawing.Point(12, 52)
        Me.lbldiscount.Name = "lbldiscount"
        Me.lbldiscount.Size = New System.Drawing.Size(42, 13)
        Me.lbldiscount.TabIndex = 41
        Me.lbldiscount.Text = "Remise"
        '
        'lblPrice
        '
        Me.lblPrice.AutoSize = True
        Me.lblPrice.Location = New System.Drawing.Point(12, 19)
        Me.lblPrice.Name = "lblPrice"
        Me.lblPrice.Size = New System.Drawing.Size(63, 13)
        Me.lblPrice.TabIndex = 40
        Me.lblPrice.Text = "Prix Unitaire"
        '
        'PricesTextBox
        '
        Me.PricesTextBox.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.PricesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PriceBindingSource, "Prices", True))
        Me.PricesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.PriceBindingSource, "Prices", True))
        Me.PricesTextBox.Location = New System.Drawing.Point(109, 16)
        Me.PricesTextBox.Name = "PricesTextBox"
        Me.PricesTextBox.ReadOnly = True
        Me.PricesTextBox.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PricesTextBox.Size = New System.Drawing.Size(117, 20)
        Me.PricesTextBox.TabIndex = 39
        '
        'PriceBindingSource
        '
        Me.PriceBindingSource.DataMember = "Price"
        Me.PriceBindingSource.DataSource = Me.PricesDataSet
        '
        'PricesDataSet
        '
        Me.PricesDataSet.DataSetName = "PricesDataSet"
        Me.PricesDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lblChange
        '
        Me.lblChange.AutoSize = True
        Me.lblChange.Location = New System.Drawing.Point(290, 75)
        Me.lblChange.Name = "lblChange"
        Me.lblChange.Size = New System.Drawing.Size(47, 13)
        Me.lblChange.TabIndex = 14
        Me.lblChange.Text = "Change:"
        '
        'lblCash
        '
        Me.lblCash.AutoSize = True
        Me.lblCash.Location = New System.Drawing.Point(290, 48)
        Me.lblCash.Name = "lblCash"
        Me.lblCash.Size = New System.Drawing.Size(48, 13)
        Me.lblCash.TabIndex = 13
        Me.lblCash.Text = "Espèces"
        '
        'Cashx
        '
        Me.Cashx.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Cashx.ForeColor = System.Drawing.SystemColors.MenuText
        Me.Cashx.Location = New System.Drawing.Point(376, 45)
        Me.Cashx.Name = "Cashx"
        Me.Cashx.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Cashx.Size = New System.Drawing.Size(100, 20)
        Me.Cashx.TabIndex = 27
        '
        'lblReduction
        '
        Me.lblReduction.AutoSize = True
        Me.lblReduction.Location = New System.Drawing.Point(12, 78)
        Me.lblReduction.Name = "lblReduction"
        Me.lblReduction.Size = New System.Drawing.Size(56, 13)
        Me.lblReduction.TabIndex = 11
        Me.lblReduction.Text = "Reduction"
        '
        'lblPrixaPayer
        '
        Me.lblPrixaPayer.AutoSize = True
        Me.lblPrixaPayer.Location = New System.Drawing.Point(290, 22)
        Me.lblPrixaPayer.Name = "lblPrixaPayer"
        Me.lblPrixaPayer.Size = New System.Drawing.Size(63, 13)
        Me.lblPrixaPayer.TabIndex = 10
        Me.lblPrixaPayer.Text = "Prix à Payer"
        '
        'Changex
        '
        Me.Changex.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Changex.Location = New System.Drawing.Point(376, 71)
        Me.Changex.Name = "Changex"
        Me.Changex.ReadOnly = True
        Me.Changex.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Changex.Size = New System.Drawing.Size(100, 20)
        Me.Changex.TabIndex = 28
        '
        'TxtPrixaPayerx
        '
        Me.TxtPrixaPayerx.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TxtPrixaPayerx.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtPrixaPayerx.Location = New System.Drawing.Point(376, 19)
        Me.TxtPrixaPayerx.Name = "TxtPrixaPayerx"
        Me.TxtPrixaPayerx.ReadOnly = True
        Me.TxtPrixaPayerx.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TxtPrixaPayerx.Size = New System.Drawing.Size(100, 20)
        Me.TxtPrixaPayerx.TabIndex = 26
        '
        'TxtReductionx
        '
        Me.TxtReductionx.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TxtReductionx.Location = New System.Drawing.Point(108, 75)
        Me.TxtReductionx.Name = "TxtReductionx"
        Me.TxtReductionx.ReadOnly = True
        Me.TxtReductionx.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TxtReductionx.Size = New System.Drawing.Size(117, 20)
        Me.TxtReductionx.TabIndex = 25
        '
        'CmdCal
        '
        Me.CmdCal.Location = New System.Drawing.Point(199, 40)
        Me.CmdCal.Name = "CmdCal"
        Me.CmdCal.Size = New System.Drawing.Size(76, 23)
        Me.CmdCal.TabIndex = 40
        Me.CmdCal.Text = "Calculatrice"
        Me.CmdCal.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Trouver)
        Me.GroupBox8.Controls.Add(Me.BtnFind)
        Me.GroupBox8.Location = New System.Drawing.Point(281, 33)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(210, 36)
        Me.GroupBox8.TabIndex = 20
        Me.GroupBox8.TabStop = False
        '
        'Trouver
        '
        Me.Trouver.Location = New System.Drawing.Point(76, 11)
        Me.Trouver.Name = "Trouver"
        Me.Trouver.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Trouver.Size = New System.Drawing.Size(128, 20)
        Me.Trouver.TabIndex = 0
        Me.Trouver.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BtnFind
        '
        Me.BtnFind.Location = New System.Drawing.Point(4, 10)
        Me.BtnFind.Name = "BtnFind"
        Me.BtnFind.Size = New System.Drawing.Size(52, 23)
        Me.BtnFind.TabIndex = 41
        Me.BtnFind.Text = "Trouver"
        Me.BtnFind.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(329, 11)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(36, 23)
        Me.Button10.TabIndex = 33
        Me.Button10.Text = ">>|"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Home
        '
        Me.Home.ImageKey = "(none)"
        Me.Home.Location = New System.Drawing.Point(200, 11)
        Me.Home.Name = "Home"
        Me.Home.Size = New System.Drawing.Size(36, 23)
        Me.Home.TabIndex = 32
        Me.Home.Text = "|<<"
        Me.Home.UseVisualStyleBackColor = True
        '
        'BtnNext
        '
        Me.BtnNext.Location = New System.Drawing.Point(287, 11)
        Me.BtnNext.Name = "BtnNext"
        Me.BtnNext.Size = New System.Drawing.Size(36, 23)
        Me.BtnNext.TabIndex = 33
        Me.BtnNext.Text = ">>"
        Me.BtnNext.UseVisualStyleBackColor = True
        '
        'BtnPrevious
        '
        Me.BtnPrevious.Location = New System.Drawing.Point(242, 11)
        Me.BtnPrevious.Name = "BtnPrevious"
        Me.BtnPrevious.Size = New System.Drawing.Size(36, 23)
        Me.BtnPrevious.TabIndex = 34
        Me.BtnPrevious.Text = "<<"
        Me.BtnPrevious.UseVisualStyleBackColor = True
        '
        'Add
        '
        Me.Add.Location = New System.Drawing.Point(4, 40)
        Me.Add.Name = "Add"
        Me.Add.Size = New System.Drawing.Size(55, 23)
        Me.Add.TabIndex = 38
        Me.Add.Text = "Ajouter"
        Me.Add.UseVisualStyleBackColor = True
        '
        'Save
        '
        Me.Save.Location = New System.Drawing.Point(64, 41)
        Me.Save.Name = "Save"
        Me.Save.Size = New System.Drawing.Size(69, 23)
        Me.Save.TabIndex = 39
        Me.Save.Text = "Enregistrer"
        Me.Save.UseVisualStyleBackColor = True
        '
        'BtnDelete
        '
        Me.BtnDelete.Location = New System.Drawing.Point(374, 11)
        Me.BtnDelete.Name = "BtnDelete"
        Me.BtnDelete.Size = New System.Drawing.Size(54, 23)
        Me.BtnDelete.TabIndex = 37
        Me.BtnDelete.Text = "Effacer"
        Me.BtnDelete.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.cmddetails)
        Me.GroupBox7.Controls.Add(Me.CmdCal)
        Me.GroupBox7.Controls.Add(Me.BtnCompute)
        Me.GroupBox7.Controls.Add(Me.GroupBox8)
        Me.GroupBox7.Controls.Add(Me.BtnPriceSet)
        Me.GroupBox7.Controls.Add(Me.Add)
        Me.GroupBox7.Controls.Add(Me.Button10)
        Me.GroupBox7.Controls.Add(Me.Save)
        Me.GroupBox7.Controls.Add(Me.BtnDelete)
        Me.GroupBox7.Controls.Add(Me.BtnPrevious)
        Me.GroupBox7.Controls.Add(Me.BtnNext)
        Me.GroupBox7.Controls.Add(Me.Home)
        Me.GroupBox7.Controls.Add(Me.BtnPrint)
        Me.GroupBox7.Controls.Add(Me.BtnCalculer)
        Me.GroupBox7.Location = New System.Drawing.Point(12, 493)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(496, 74)
        Me.GroupBox7.TabIndex = 19
        Me.GroupBox7.TabStop = False
        '
        'cmddetails
        '
        Me.cmddetails.Location = New System.Drawing.Point(434, 11)
        Me.cmddetails.Name = "cmddetails"
        Me.cmddetails.Size = New System.Drawing.Size(49, 23)
        Me.cmddetails.TabIndex = 41
        Me.cmddetails.Text = "Plus"
        Me.cmddetails.UseVisualStyleBackColor = True
        '
        'BtnCompute
        '
        Me.BtnCompute.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnCompute.Location = New System.Drawing.Point(72, 11)
        Me.BtnCompute.Name = "BtnCompute"
        Me.BtnCompute.Size = New System.Drawing.Size(61, 23)
        Me.BtnCompute.TabIndex = 30
        Me.BtnCompute.Text = "Compute"
        Me.BtnCompute.UseVisualStyleBackColor = True
        '
        'BtnPriceSet
        '
        Me.BtnPriceSet.Location = New System.Drawing.Point(137, 41)
        Me.BtnPriceSet.Name = "BtnPriceSet"
        Me.BtnPriceSet.Size = New System.Drawing.Size(57, 23)
        Me.BtnPriceSet.TabIndex = 40
        Me.BtnPriceSet.Text = "SetPrice"
        Me.BtnPriceSet.UseVisualStyleBackColor = True
        '
        'BtnPrint
        '
        Me.BtnPrint.Location = New System.Drawing.Point(139, 11)
        Me.BtnPrint.Name = "BtnPrint"
        Me.BtnPrint.Size = New System.Drawing.Size(55, 23)
        Me.BtnPrint.TabIndex = 31
        Me.BtnPrint.Text = "Imprimer"
        Me.BtnPrint.UseVisualStyleBackColor = True
        '
        'BtnCalculer
        '
        Me.BtnCalculer.Location = New System.Drawing.Point(5, 11)
        Me.BtnCalculer.Name = "BtnCalculer"
        Me.BtnCalculer.Size = New System.Drawing.Size(61, 23)
        Me.BtnCalculer.TabIndex = 29
        Me.BtnCalculer.Text = "Calculer"
        Me.BtnCalculer.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        '
        'AnimationBar
        '
        Me.AnimationBar.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnimationBar.ForeColor = System.Drawing.SystemColors.Desktop
        Me.AnimationBar.Location = New System.Drawing.Point(2, 10)
        Me.AnimationBar.Name = "AnimationBar"
        Me.AnimationBar.Size = New System.Drawing.Size(302, 23)
        Me.AnimationBar.TabIndex = 24
        Me.AnimationBar.Text = "Garrivan First Sample Application. Pleasr Take a Moment and Enjoy It."
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.SystemColors.Menu
        Me.GroupBox6.Controls.Add(Me.TimeControl)
        Me.GroupBox6.Controls.Add(Me.AnimationBar)
        Me.GroupBox6.Location = New System.Drawing.Point(2, 567)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(513, 36)
        Me.GroupBox6.TabIndex = 25
        Me.GroupBox6.TabStop = False
        '
        'TimeControl
        '
        Me.TimeControl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimeControl.ForeColor = System.Drawing.SystemColors.Desktop
        Me.TimeControl.Location = New System.Drawing.Point(301, 10)
        Me.TimeControl.Name = "TimeControl"
        Me.TimeControl.Size = New System.Drawing.Size(200, 23)
        Me.TimeControl.TabIndex = 41
        '
        'dlgPreview
        '
        Me.dlgPreview.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.dlgPreview.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.dlgPreview.ClientSize = New System.Drawing.Size(400, 300)
        Me.dlgPreview.Enabled = True
        Me.dlgPreview.Icon = CType(resources.GetObject("dlgPreview.Icon"), System.Drawing.Icon)
        Me.dlgPreview.Name = "dlgPreview"
        Me.dlgPreview.Visible = False
        '
        'TxtNomx
        '
        Me.TxtNomx.Location = New System.Drawing.Point(85, 21)
        Me.TxtNomx.Name = "TxtNomx"
        Me.TxtNomx.Size = New System.Drawing.Size(180, 20)
        Me.TxtNomx.TabIndex = 1
        '
        'TxtPrenomTextBox
        '
        Me.TxtPrenomTextBox.Location = New System.Drawing.Point(86, 49)
        Me.TxtPrenomTextBox.Name = "TxtPrenomTextBox"
        Me.TxtPrenomTextBox.Size = New System.Drawing.Size(180, 20)
        Me.TxtPrenomTextBox.TabIndex = 2
        '
        'DtpNaissancex
        '
        Me.DtpNaissancex.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DtpNaissancex.Location = New System.Drawing.Point(123, 75)
        Me.DtpNaissancex.Name = "DtpNaissancex"
        Me.DtpNaissancex.Size = New System.Drawing.Size(142, 20)
        Me.DtpNaissancex.TabIndex = 3
        '
        'DtpPermisx
        '
        Me.DtpPermisx.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DtpPermisx.Location = New System.Drawing.Point(123, 110)
        Me.DtpPermisx.Name = "DtpPermisx"
        Me.DtpPermisx.Size = New System.Drawing.Size(142, 20)
        Me.DtpPermisx.TabIndex = 4
        '
        'TxtLieuDeNaissancex
        '
        Me.TxtLieuDeNaissancex.Location = New System.Drawing.Point(123, 140)
        Me.TxtLieuDeNaissancex.Name = "TxtLieuDeNaissancex"
        Me.TxtLieuDeNaissancex.Size = New System.Drawing.Size(142, 20)
        Me.TxtLieuDeNaissancex.TabIndex = 5
        '
        'TxtAddressPostalx
        '
        Me.TxtAddressPostalx.Location = New System.Drawing.Point(123, 173)
        Me.TxtAddressPostalx.Multiline = True
        Me.TxtAddressPostalx.Name = "TxtAddressPostalx"
        Me.TxtAddressPostalx.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TxtAddressPostalx.Size = New System.Drawing.Size(142, 47)
        Me.TxtAddressPostalx.TabIndex = 6
        '
        'TxtDomicilex
        '
        Me.TxtDomicilex.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.TxtDomicilex.Location = New System.Drawing.Point(334, 144)
        Me.TxtDomicilex.Name = "TxtDomicilex"
        Me.TxtDomicilex.Size = New System.Drawing.Size(142, 20)
        Me.TxtDomicilex.TabIndex = 13
        '
        'TxtPortablex
        '
        Me.TxtPortablex.Location = New System.Drawing.Point(334, 173)
        Me.TxtPortablex.Name = "TxtPortablex"
        Me.TxtPortablex.Size = New System.Drawing.Size(142, 20)
        Me.TxtPortablex.TabIndex = 14
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lblAge)
        Me.GroupBox2.Controls.Add(Me.CboSexLabel)
        Me.GroupBox2.Controls.Add(Me.cboSexx)
        Me.GroupBox2.Controls.Add(Me.BtnPeriode)
        Me.GroupBox2.Controls.Add(Me.BtnAge)
        Me.GroupBox2.Controls.Add(TxtPeriodeLabel)
        Me.GroupBox2.Controls.Add(Me.TxtPeriodex)
        Me.GroupBox2.Controls.Add(Me.TxtAgex)
        Me.GroupBox2.Location = New System.Drawing.Point(281, 14)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(185, 124)
        Me.GroupBox2.TabIndex = 16
        Me.GroupBox2.TabStop = False
        '
        'lblAge
        '
        Me.lblAge.AutoSize = True
        Me.lblAge.Location = New System.Drawing.Point(16, 57)
        Me.lblAge.Name = "lblAge"
        Me.lblAge.Size = New System.Drawing.Size(29, 13)
        Me.lblAge.TabIndex = 24
        Me.lblAge.Text = "Âge:"
        '
        'CboSexLabel
        '
        Me.CboSexLabel.AutoSize = True
        Me.CboSexLabel.Location = New System.Drawing.Point(16, 25)
        Me.CboSexLabel.Name = "CboSexLabel"
        Me.CboSexLabel.Size = New System.Drawing.Size(34, 13)
        Me.CboSexLabel.TabIndex = 23
        Me.CboSexLabel.Text = "Sexe:"
        '
        'cboSexx
        '
        Me.cboSexx.FormattingEnabled = True
        Me.cboSexx.Items.AddRange(New Object() {"F", "M"})
        Me.cboSexx.Location = New System.Drawing.Point(62, 25)
        Me.cboSexx.Name = "cboSexx"
        Me.cboSexx.Size = New System.Drawing.Size(62, 21)
        Me.cboSexx.TabIndex = 8
        '
        'BtnPeriode
        '
        Me.BtnPeriode.Location = New System.Drawing.Point(147, 81)
        Me.BtnPeriode.Name = "BtnPeriode"
        Me.BtnPeriode.Size = New System.Drawing.Size(30, 23)
        Me.BtnPeriode.TabIndex = 12
        Me.BtnPeriode.Text = "="
        Me.BtnPeriode.UseVisualStyleBackColor = True
        '
        'BtnAge
        '
        Me.BtnAge.Location = New System.Drawing.Point(147, 52)
        Me.BtnAge.Name = "BtnAge"
        Me.BtnAge.Size = New System.Drawing.Size(30, 23)
        Me.BtnAge.TabIndex = 10
        Me.BtnAge.Text = "="
        Me.BtnAge.UseVisualStyleBackColor = True
        '
        'TxtPeriodex
        '
        Me.TxtPeriodex.Location = New System.Drawing.Point(62, 84)
        Me.TxtPeriodex.Name = "TxtPeriodex"
        Me.TxtPeriodex.Size = New System.Drawing.Size(62, 20)
        Me.TxtPeriodex.TabIndex = 11
        '
        'TxtAgex
        '
        Me.TxtAgex.Location = New System.Drawing.Point(62, 55)
        Me.TxtAgex.Name = "TxtAgex"
        Me.TxtAgex.Size = New System.Drawing.Size(62, 20)
        Me.TxtAgex.TabIndex = 9
        '
        'lblNom
        '
        Me.lblNom.AutoSize = True
        Me.lblNom.Location = New System.Drawing.Point(11, 24)
        Me.lblNom.Name = "lblNom"
        Me.lblNom.Size = New System.Drawing.Size(32, 13)
        Me.lblNom.TabIndex = 17
        Me.lblNom.Text = "Nom:"
        '
        'lblPrenom
        '
        Me.lblPrenom.AutoSize = True
        Me.lblPrenom.Location = New System.Drawing.Point(11, 49)
        Me.lblPrenom.Name = "lblPrenom"
        Me.lblPrenom.Size = New System.Drawing.Size(43, 13)
        Me.lblPrenom.TabIndex = 18
        Me.lblPrenom.Text = "Prenom"
        '
        'lbldateNaissance
        '
        Me.lbldateNaissance.AutoSize = True
        Me.lbldateNaissance.Location = New System.Drawing.Point(11, 82)
        Me.lbldateNaissance.Name = "lbldateNaissance"
        Me.lbldateNaissance.Size = New System.Drawing.Size(103, 13)
        Me.lbldateNaissance.TabIndex = 19
        Me.lbldateNaissance.Text = "Date De Naissance:"
        '
        'lblAddress
        '
        Me.lblAddress.AutoSize = True
        Me.lblAddress.Location = New System.Drawing.Point(11, 173)
        Me.lblAddress.Name = "lblAddress"
        Me.lblAddress.Size = New System.Drawing.Size(92, 13)
        Me.lblAddress.TabIndex = 20
        Me.lblAddress.Text = "Addresse  Postal :"
        '
        'lblContact
        '
        Me.lblContact.AutoSize = True
        Me.lblContact.Location = New System.Drawing.Point(278, 176)
        Me.lblContact.Name = "lblContact"
        Me.lblContact.Size = New System.Drawing.Size(50, 13)
        Me.lblContact.TabIndex = 21
        Me.lblContact.Text = "Contact :"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblContact)
        Me.GroupBox1.Controls.Add(Me.lblAddress)
        Me.GroupBox1.Controls.Add(Me.lbldateNaissance)
        Me.GroupBox1.Controls.Add(Me.lblPrenom)
        Me.GroupBox1.Controls.Add(Me.lblNom)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.TxtPortablex)
        Me.GroupBox1.Controls.Add(TxtDomicileLabel)
        Me.GroupBox1.Controls.Add(Me.TxtDomicilex)
        Me.GroupBox1.Controls.Add(Me.TxtAddressPostalx)
        Me.GroupBox1.Controls.Add(TxtLieuDeNaissanceLabel)
        Me.GroupBox1.Controls.Add(Me.TxtLieuDeNaissancex)
        Me.GroupBox1.Controls.Add(DtpPermisLabel)
        Me.GroupBox1.Controls.Add(Me.DtpPermisx)
        Me.GroupBox1.Controls.Add(Me.DtpNaissancex)
        Me.GroupBox1.Controls.Add(Me.TxtPrenomTextBox)
        Me.GroupBox1.Controls.Add(Me.TxtNomx)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(491, 226)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Personal  Details"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.UserName)
        Me.GroupBox9.Controls.Add(UserNameLabel)
        Me.GroupBox9.Location = New System.Drawing.Point(302, 619)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(206, 46)
        Me.GroupBox9.TabIndex = 19
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "UserControl"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Tele)
        Me.GroupBox10.Controls.Add(Me.Label5)
        Me.GroupBox10.Controls.Add(Me.Addresse)
        Me.GroupBox10.Controls.Add(Me.Label4)
        Me.GroupBox10.Controls.Add(Me.Label1)
        Me.GroupBox10.Controls.Add(Me.CompanyName)
        Me.GroupBox10.Location = New System.Drawing.Point(8, 619)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(291, 111)
        Me.GroupBox10.TabIndex = 46
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Company Details"
        '
        'Tele
        '
        Me.Tele.Location = New System.Drawing.Point(107, 83)
        Me.Tele.Name = "Tele"
        Me.Tele.Size = New System.Drawing.Size(172, 20)
        Me.Tele.TabIndex = 6
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(8, 85)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(58, 13)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Telephone"
        '
        'Addresse
        '
        Me.Addresse.Location = New System.Drawing.Point(107, 51)
        Me.Addresse.Name = "Addresse"
        Me.Addresse.Size = New System.Drawing.Size(172, 20)
        Me.Addresse.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(8, 48)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(45, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Address"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(82, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Company Name"
        '
        'CompanyName
        '
        Me.CompanyName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CompanyName.Location = New System.Drawing.Point(107, 17)
        Me.CompanyName.Multiline = True
        Me.CompanyName.Name = "CompanyName"
        Me.CompanyName.Size = New System.Drawing.Size(172, 24)
        Me.CompanyName.TabIndex = 1
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.CustomerCare)
        Me.GroupBox11.Controls.Add(Me.Label2)
        Me.GroupBox11.Controls.Add(Me.Label6)
        Me.GroupBox11.Controls.Add(Me.CustomerMessage)
        Me.GroupBox11.Location = New System.Drawing.Point(302, 670)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(206, 73)
        Me.GroupBox11.TabIndex = 47
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "CustomerMessage"
        '
        'CustomerCare
        '
        Me.CustomerCare.Location = New System.Drawing.Point(106, 48)
        Me.CustomerCare.Name = "CustomerCare"
        Me.CustomerCare.Size = New System.Drawing.Size(70, 20)
        Me.CustomerCare.TabIndex = 5
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(14, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(73, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "CustomerCare"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(14, 22)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(73, 13)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "CustomerCare"
        '
        'CustomerMessage
        '
        Me.CustomerMessage.Location = New System.Drawing.Point(106, 19)
        Me.CustomerMessage.Multiline = True
        Me.CustomerMessage.Name = "CustomerMessage"
        Me.CustomerMessage.Size = New System.Drawing.Size(70, 23)
        Me.CustomerMessage.TabIndex = 2
        '
        'PriceTableAdapter
        '
        Me.PriceTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.PriceTableAdapter = Me.PriceTableAdapter
        Me.TableAdapterManager.UpdateOrder = Tarification1.PricesDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'ATarification
        '
        Me.AcceptButton = Me.BtnCalculer
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnCompute
        Me.ClientSize = New System.Drawing.Size(515, 608)
        Me.Controls.Add(Me.GroupBox11)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.HelpButton = True
        Me.MaximizeBox = False
        Me.Name = "ATarification"
        Me.Text = "Tarification"
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.Pass1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.PriceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PricesDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents lblMarque As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents BtnPeriMEC As System.Windows.Forms.Button
    Friend WithEvents TxtPeriodeDeMECx As System.Windows.Forms.TextBox
    Friend WithEvents Dtpacquisationx As System.Windows.Forms.DateTimePicker
    Friend WithEvents TxtMarquex As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Home As System.Windows.Forms.Button
    Friend WithEvents BtnNext As System.Windows.Forms.Button
    Friend WithEvents BtnPrevious As System.Windows.Forms.Button
    Friend WithEvents Add As System.Windows.Forms.Button
    Friend WithEvents Save As System.Windows.Forms.Button
    Friend WithEvents BtnDelete As System.Windows.Forms.Button
    Friend WithEvents lblChange As System.Windows.Forms.Label
    Friend WithEvents lblCash As System.Windows.Forms.Label
    Friend WithEvents Cashx As System.Windows.Forms.TextBox
    Friend WithEvents lblReduction As System.Windows.Forms.Label
    Friend WithEvents lblPrixaPayer As System.Windows.Forms.Label
    Friend WithEvents Changex As System.Windows.Forms.TextBox
    Friend WithEvents TxtPrixaPayerx As System.Windows.Forms.TextBox
    Friend WithEvents TxtReductionx As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents BtnCompute As System.Windows.Forms.Button
    Friend WithEvents BtnPriceSet As System.Windows.Forms.Button
    Friend WithEvents BtnPrint As System.Windows.Forms.Button
    Friend WithEvents BtnCalculer As System.Windows.Forms.Button
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Trouver As System.Windows.Forms.TextBox
    Friend WithEvents BtnFind As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents PricesDataSet As Tarification1.PricesDataSet1
    Friend WithEvents PriceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PriceTableAdapter As Tarification1.PricesDataSetTableAdapters.PriceTableAdapter
    Friend WithEvents TableAdapterManager As Tarification1.PricesDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Lblcheveux As System.Windows.Forms.Label
    Friend WithEvents Cbocheveuxx As System.Windows.Forms.ComboBox
    Friend WithEvents BtnPeriAC As System.Windows.Forms.Button
    Friend WithEvents TxtPeriodeACx As System.Windows.Forms.TextBox
    Friend WithEvents DtpMecx As System.Windows.Forms.DateTimePicker
    Friend WithEvents PricesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AnimationBar As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents dlgPreview As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents CmdCal As System.Windows.Forms.Button
    Friend WithEvents TimeControl As System.Windows.Forms.Label
    Friend WithEvents lblPrice As System.Windows.Forms.Label
    Friend WithEvents lbldiscount As System.Windows.Forms.Label
    Friend WithEvents txtPercentage As System.Windows.Forms.TextBox
    Friend WithEvents TxtNomx As System.Windows.Forms.TextBox
    Friend WithEvents TxtPrenomTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DtpNaissancex As System.Windows.Forms.DateTimePicker
    Friend WithEvents DtpPermisx As System.Windows.Forms.DateTimePicker
    Friend WithEvents TxtLieuDeNaissancex As System.Windows.Forms.TextBox
    Friend WithEvents TxtAddressPostalx As System.Windows.Forms.TextBox
    Friend WithEvents TxtDomicilex As System.Windows.Forms.TextBox
    Friend WithEvents TxtPortablex As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents lblAge As System.Windows.Forms.Label
    Friend WithEvents CboSexLabel As System.Windows.Forms.Label
    Friend WithEvents cboSexx As System.Windows.Forms.ComboBox
    Friend WithEvents BtnPeriode As System.Windows.Forms.Button
    Friend WithEvents BtnAge As System.Windows.Forms.Button
    Friend WithEvents TxtPeriodex As System.Windows.Forms.TextBox
    Friend WithEvents TxtAgex As System.Windows.Forms.TextBox
    Friend WithEvents lblNom As System.Windows.Forms.Label
    Friend WithEvents lblPrenom As System.Windows.Forms.Label
    Friend WithEvents lbldateNaissance As System.Windows.Forms.Label
    Friend WithEvents lblAddress As System.Windows.Forms.Label
    Friend WithEvents lblContact As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Pass1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UserName As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents cmddetails As System.Windows.Forms.Button
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Tele As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Addresse As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CompanyName As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents CustomerCare As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents CustomerMessage As System.Windows.Forms.TextBox

End Class
