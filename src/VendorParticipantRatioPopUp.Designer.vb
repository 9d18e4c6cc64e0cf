<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VendorParticipantRatioPopUp
    Inherits TALMEBEX.Infrastructure.Layout.BaseClass_Simple_Popup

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
        Me.extBase = New TALMEBEX.Infrastructure.Control.WICExtender()
        Me.txtZipCode1 = New System.Windows.Forms.TextBox()
        Me.bsZipCode = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtTotalVendors1 = New System.Windows.Forms.TextBox()
        Me.bsRatio1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtInfant1 = New System.Windows.Forms.TextBox()
        Me.txtPregnant1 = New System.Windows.Forms.TextBox()
        Me.txtInfantPct1 = New System.Windows.Forms.TextBox()
        Me.txtChildPct1 = New System.Windows.Forms.TextBox()
        Me.txtChild1 = New System.Windows.Forms.TextBox()
        Me.txtPregnantPct1 = New System.Windows.Forms.TextBox()
        Me.txtBreastFeed1 = New System.Windows.Forms.TextBox()
        Me.txtBreastFeedPct1 = New System.Windows.Forms.TextBox()
        Me.txtNonBreastFeed1 = New System.Windows.Forms.TextBox()
        Me.txtNonBreastFeedPct1 = New System.Windows.Forms.TextBox()
        Me.txtTotalParticipants1 = New System.Windows.Forms.TextBox()
        Me.txtVendorToPart1 = New System.Windows.Forms.TextBox()
        Me.txtVendorToPart2 = New System.Windows.Forms.TextBox()
        Me.bsRatio2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtTotalParticipants2 = New System.Windows.Forms.TextBox()
        Me.txtNonBreastFeedPct2 = New System.Windows.Forms.TextBox()
        Me.txtNonBreastFeed2 = New System.Windows.Forms.TextBox()
        Me.txtBreastFeedPct2 = New System.Windows.Forms.TextBox()
        Me.txtBreastFeed2 = New System.Windows.Forms.TextBox()
        Me.txtPregnantPct2 = New System.Windows.Forms.TextBox()
        Me.txtChild2 = New System.Windows.Forms.TextBox()
        Me.txtChildPct2 = New System.Windows.Forms.TextBox()
        Me.txtInfantPct2 = New System.Windows.Forms.TextBox()
        Me.txtPregnant2 = New System.Windows.Forms.TextBox()
        Me.txtInfant2 = New System.Windows.Forms.TextBox()
        Me.txtTotalVendors2 = New System.Windows.Forms.TextBox()
        Me.txtZipCode2 = New System.Windows.Forms.TextBox()
        Me.txtVendorToPart3 = New System.Windows.Forms.TextBox()
        Me.bsRatio3 = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtTotalParticipants3 = New System.Windows.Forms.TextBox()
        Me.txtNonBreastFeedPct3 = New System.Windows.Forms.TextBox()
        Me.txtNonBreastFeed3 = New System.Windows.Forms.TextBox()
        Me.txtBreastFeedPct3 = New System.Windows.Forms.TextBox()
        Me.txtBreastFeed3 = New System.Windows.Forms.TextBox()
        Me.txtPregnantPct3 = New System.Windows.Forms.TextBox()
        Me.txtChild3 = New System.Windows.Forms.TextBox()
        Me.txtChildPct3 = New System.Windows.Forms.TextBox()
        Me.txtInfantPct3 = New System.Windows.Forms.TextBox()
        Me.txtPregnant3 = New System.Windows.Forms.TextBox()
        Me.txtInfant3 = New System.Windows.Forms.TextBox()
        Me.txtTotalVendors3 = New System.Windows.Forms.TextBox()
        Me.txtZipCode3 = New System.Windows.Forms.TextBox()
        Me.txtVendorToPart4 = New System.Windows.Forms.TextBox()
        Me.bsRatio4 = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtTotalParticipants4 = New System.Windows.Forms.TextBox()
        Me.txtNonBreastFeedPct4 = New System.Windows.Forms.TextBox()
        Me.txtNonBreastFeed4 = New System.Windows.Forms.TextBox()
        Me.txtBreastFeedPct4 = New System.Windows.Forms.TextBox()
        Me.txtBreastFeed4 = New System.Windows.Forms.TextBox()
        Me.txtPregnantPct4 = New System.Windows.Forms.TextBox()
        Me.txtChild4 = New System.Windows.Forms.TextBox()
        Me.txtChildPct4 = New System.Windows.Forms.TextBox()
        Me.txtInfantPct4 = New System.Windows.Forms.TextBox()
        Me.txtPregnant4 = New System.Windows.Forms.TextBox()
        Me.txtInfant4 = New System.Windows.Forms.TextBox()
        Me.txtTotalVendors4 = New System.Windows.Forms.TextBox()
        Me.txtZipCode4 = New System.Windows.Forms.TextBox()
        Me.txtVendorToPart5 = New System.Windows.Forms.TextBox()
        Me.bsRatio5 = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtTotalParticipants5 = New System.Windows.Forms.TextBox()
        Me.txtNonBreastFeedPct5 = New System.Windows.Forms.TextBox()
        Me.txtNonBreastFeed5 = New System.Windows.Forms.TextBox()
        Me.txtBreastFeedPct5 = New System.Windows.Forms.TextBox()
        Me.txtBreastFeed5 = New System.Windows.Forms.TextBox()
        Me.txtPregnantPct5 = New System.Windows.Forms.TextBox()
        Me.txtChild5 = New System.Windows.Forms.TextBox()
        Me.txtChildPct5 = New System.Windows.Forms.TextBox()
        Me.txtInfantPct5 = New System.Windows.Forms.TextBox()
        Me.txtPregnant5 = New System.Windows.Forms.TextBox()
        Me.txtInfant5 = New System.Windows.Forms.TextBox()
        Me.txtTotalVendors5 = New System.Windows.Forms.TextBox()
        Me.txtZipCode5 = New System.Windows.Forms.TextBox()
        Me.btnCalculate = New System.Windows.Forms.Button()
        Me.btnClear = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.hpHelp = New System.Windows.Forms.HelpProvider()
        CType(Me.bsZipCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsRatio1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsRatio2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsRatio3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsRatio4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsRatio5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'extBase
        '
        Me.extBase.SetRequired(Me.lblModifiedUser, False)
        Me.extBase.SetRequired(Me.lblModifiedDate, False)
        '
        'txtZipCode1
        '
        Me.extBase.SetCanBeNegative(Me.txtZipCode1, False)
        Me.txtZipCode1.DataBindings.Add(New TALMEBEX.Infrastructure.Control.WicBinding("Text", Me.bsZipCode, "ZipCode1", True))
        Me.extBase.SetIntegerLength(Me.txtZipCode1, CType(0, Byte))
        Me.txtZipCode1.Location = New System.Drawing.Point(7, 46)
        Me.txtZipCode1.MaxLength = 5
        Me.txtZipCode1.Name = "txtZipCode1"
        Me.txtZipCode1.Size = New System.Drawing.Size(40, 20)
        Me.txtZipCode1.TabIndex = 1
        Me.extBase.SetValueType(Me.txtZipCode1, TALMEBEX.Infrastructure.Control.AcceptedType.Int32)
        '
        'bsZipCode
        '
        Me.bsZipCode.AllowNew = False
        Me.bsZipCode.DataSource = GetType(VendorParticipantRatioPopUpPresenter)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(4, 23)
        Me.Label1.Name = "Label1"
        Me.extBase.SetRequired(Me.Label1, False)
        Me.Label1.Size = New System.Drawing.Size(54, 13)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Zip Code"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(55, 23)
        Me.Label2.Name = "Label2"
        Me.extBase.SetRequired(Me.Label2, False)
        Me.Label2.Size = New System.Drawing.Size(73, 13)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "Total Vendors"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(143, 23)
        Me.Label3.Name = "Label3"
        Me.extBase.SetRequired(Me.Label3, False)
        Me.Label3.Size = New System.Drawing.Size(11, 13)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "I"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(176, 23)
        Me.Label4.Name = "Label4"
        Me.extBase.SetRequired(Me.Label4, False)
        Me.Label4.Size = New System.Drawing.Size(18, 13)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "%"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(417, 23)
        Me.Label5.Name = "Label5"
        Me.extBase.SetRequired(Me.Label5, False)
        Me.Label5.Size = New System.Drawing.Size(26, 13)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "NBF"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(478, 4)
        Me.Label6.Name = "Label6"
        Me.extBase.SetRequired(Me.Label6, False)
        Me.Label6.Size = New System.Drawing.Size(66, 34)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "Total Participants"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(246, 23)
        Me.Label7.Name = "Label7"
        Me.extBase.SetRequired(Me.Label7, False)
        Me.Label7.Size = New System.Drawing.Size(18, 13)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "%"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(316, 23)
        Me.Label8.Name = "Label8"
        Me.extBase.SetRequired(Me.Label8, False)
        Me.Label8.Size = New System.Drawing.Size(18, 13)
        Me.Label8.TabIndex = 17
        Me.Label8.Text = "%"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(456, 23)
        Me.Label9.Name = "Label9"
        Me.extBase.SetRequired(Me.Label9, False)
        Me.Label9.Size = New System.Drawing.Size(18, 13)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "%"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(386, 23)
        Me.Label10.Name = "Label10"
        Me.extBase.SetRequired(Me.Label10, False)
        Me.Label10.Size = New System.Drawing.Size(18, 13)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "%"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(213, 23)
        Me.Label11.Name = "Label11"
        Me.extBase.SetRequired(Me.Label11, False)
        Me.Label11.Size = New System.Drawing.Size(14, 13)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "C"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(283, 23)
        Me.Label12.Name = "Label12"
        Me.extBase.SetRequired(Me.Label12, False)
        Me.Label12.Size = New System.Drawing.Size(13, 13)
        Me.Label12.TabIndex = 21
        Me.Label12.Text = "P"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(350, 23)
        Me.Label13.Name = "Label13"
        Me.extBase.SetRequired(Me.Label13, False)
        Me.Label13.Size = New System.Drawing.Size(19, 13)
        Me.Label13.TabIndex = 22
        Me.Label13.Text = "BF"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(538, 4)
        Me.Label14.Name = "Label14"
        Me.extBase.SetRequired(Me.Label14, False)
        Me.Label14.Size = New System.Drawing.Size(66, 34)
        Me.Label14.TabIndex = 23
        Me.Label14.Text = "Vendor: Participants"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtTotalVendors1
        '
        Me.extBase.SetCanBeNegative(Me.txtTotalVendors1, False)
        Me.txtTotalVendors1.DataBindings.Add(New TALMEBEX.Infrastructure.Control.WicBinding("Text", Me.bsRatio1, "TotalVendors", True))
        Me.txtTotalVendors1.Enabled = False
        Me.extBase.SetIntegerLength(Me.txtTotalVendors1, CType(0, Byte))
        Me.txtTotalVendors1.Location = New System.Drawing.Point(56, 46)
        Me.txtTotalVendors1.MaxLength = 3
        Me.txtTotalVendors1.Name = "txtTotalVendors1"
        Me.txtTotalVendors1.Size = New System.Drawing.Size(68, 20)
        Me.txtTotalVendors1.TabIndex = 24
        Me.txtTotalVendors1.TabStop = False
        Me.txtTotalVendors1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.extBase.SetValueType(Me.txtTotalVendors1, TALMEBEX.Infrastructure.Control.AcceptedType.Decimal)
        '
        'bsRatio1
        '
        Me.bsRatio1.DataMember = "Ratio1"
        Me.bsRatio1.DataSource = GetType(VendorParticipantRatioPopUpPresenter)
        '
        'txtInfant1
        '
        Me.extBase.SetCanBeNegative(Me.txtInfant1, False)
        Me.txtInfant1.DataBindings.Add(New TALMEBEX.Infrastructure.Control.WicBinding("Text", Me.bsRatio1, "Infants", True))
        Me.txtInfant1.Enabled = False
        Me.extBase.SetIntegerLength(Me.txtInfant1, CType(0, Byte))
        Me.txtInfant1.Location = New System.Drawing.Point(130, 46)
        Me.txtInfant1.MaxLength = 5
        Me.txtInfant1.Name = "txtInfant1"
        Me.txtInfant1.Size = New System.Drawing.Size(40, 20)
        Me.txtInfant1.TabIndex = 25
        Me.txtInfant1.TabStop = False
        Me.txtInfant1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.extBase.SetValueType(Me.txtInfant1, TALMEBEX.Infrastructure.Control.AcceptedType.Decimal)
        '
        'txtPregnant1
        '
        Me.extBase.SetCanBeNegative(Me.txtPregnant1, False)
        Me.txtPregnant1.DataBindings.Add(New TALMEBEX.Infrastructure.Control.WicBinding("Text", Me.bsRatio1, "Pregnant", True))
        Me.txtPregnant1.Enabled = False
        Me.extBase.SetIntegerLength(Me.txtPregnant1, CType(0, Byte))
        Me.txtPregnant1.Location = New System.Drawing.Point(270, 46)
        Me.txtPregnant1.MaxLength = 5
        Me.txtPregnant1.Name = "txtPregnant1"
        Me.txtPregnant1.Size = New System.Drawing.Size(40, 20)
        Me.txtPregnant1.TabIndex = 26
        Me.txtPregnant1.TabStop = False
        Me.txtPregnant1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.extBase.SetValueType(Me.txtPregnant1, TALMEBEX.Infrastructure.Control.AcceptedType.Decimal)
        '
        'txtInfantPct1
        '
        Me.extBase.SetCanBeNegative(Me.txtInfantPct1, False)
        Me.txtInfantPct1.DataBindings.Add(New TALMEBEX.Infrastructure.Control.WicBinding("Text", Me.bsRatio1, "InfantPercentage", True))
        Me.txtInfantPct1.Enabled = False
        Me.extBase.SetIntegerLength(Me.txtInfantPct1, CType(0, Byte))
        Me.txtInfantPct1.Location = New System.Drawing.Point(172, 46)
        Me.txtInfantPct1.MaxLength = 5
        Me.txtInfantPct1.Name = "txtInfantPct1"
        Me.txtInfantPct1.Size = New System.Drawing.Size(26, 20)
        Me.txtInfantPct1.TabIndex = 27
        Me.txtInfantPct1.TabStop = False
        Me.txtInfantPct1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.extBase.SetValueType(Me.txtInfantPct1, TALMEBEX.Infrastructure.Control.AcceptedType.Decimal)
        '
        'txtChildPct1
        '
        Me.extBase.SetCanBeNegative(Me.txtChildPct1, False)
        Me.txtChildPct1.DataBindings.Add(New TALMEBEX.Infrastructure.Control.WicBinding("Text", Me.bsRatio1, "ChildPercentage", True))
        Me.txtChildPct1.Enabled = False
        Me.extBase.SetIntegerLength(Me.txtChildPct1, CType(0, Byte))
        Me.txtChildPct1.Location = New System.Drawing.Point(242, 46)
        Me.txtChildPct1.MaxLength = 5
        Me.txtChildPct1.Name = "txtChildPct1"
        Me.txtChildPct1.Size = New System.Drawing.Size(26, 20)
        Me.txtChildPct1.TabIndex = 28
        Me.txtChildPct1.TabStop = False
        Me.txtChildPct1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.extBase.SetValueType(Me.txtChildPct1, TALMEBEX.Infrastructure.Control.AcceptedType.Decimal)
        '
        'txtChild1
        '
        Me.extBase.SetCanBeNegative(Me.txtChild1, False)
        Me.txtChild1.DataBindings.Add(New TALMEBEX.Infrastructure.Control.WicBinding("Text", Me.bsRatio1, "Child", True))
        Me.txtChild1.Enabled = False
        Me.extBase.SetIntegerLength(Me.txtChild1, CType(0, Byte))
        Me.txtChild1.Location = New System.Drawing.Point(200, 46)
        Me.txtChild1.MaxLength = 5
        Me.txtChild1.Name = "txtChild1"
        Me.txtChild1.Size = New System.Drawing.Size(40, 20)
        Me.txtChild1.TabIndex = 29
        Me.txtChild1.TabStop = False
        Me.txtChild1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.extBase.SetValueType(Me.txtChild1, TALMEBEX.Infrastructure.Control.AcceptedType.Decimal)
        '
        'txtPregnantPct1
        '
        Me.extBase.SetCanBeNegative(Me.txtPregnantPct1, False)
        Me.txtPregnantPct1.DataBindings.Add(New TALMEBEX.Infrastructure.Control.WicBinding("Text", Me.bsRatio1, "PregnantPercentage", True))
        Me.txtPregnantPct1.Enabled = False
        Me.extBase.SetIntegerLength(Me.txtPregnantPct1, CType(0, Byte))
        Me.txtPregnantPct1.Location = New System.Drawing.Point(312, 46)
        Me.txtPregnantPct1.MaxLength = 5
        Me.txtPregnantPct1.Name = "txtPregnantPct1"
        Me.txtPregnantPct1.Size = New System.Drawing.Size(26, 20)
        Me.txtPregnantPct1.TabIndex = 30
        Me.txtPregnantPct1.TabStop = False
        Me.txtPregnantPct1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.extBase.SetValueType(Me.txtPregnantPct1, TALMEBEX.Infrastructure.Control.AcceptedType.Decimal)
        '
        'txtBreastFeed1
        '
        Me.extBase.SetCanBeNegative(Me.txtBreastFeed1, False)
        Me.txtBreastFeed1.DataBindings.Add(New TALMEBEX.Infrastructure.Control.WicBinding("Text", Me.bsRatio1, "BreastFeed", True))
        Me.txtBreastFeed1.Enabled = False
        Me.extBase.SetIntegerLength(Me.txtBreastFeed1, CType(0, Byte))
        Me.txtBreastFeed1.Location = New System.Drawing.Point(340, 46)
        Me.txtBreastFeed1.MaxLength = 5
        Me.txtBreastFeed1.Name = "txtBreastFeed1"
        Me.txtBreastFeed1.Size = New System.Drawing.Size(40, 20)
        Me.txtBreastFeed1.TabIndex = 31
        Me.txtBreastFeed1.TabStop = False
        Me.txtBreastFeed1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.extBase.SetValueType(Me.txtBreastFeed1, TALMEBEX.Infrastructure.Control.AcceptedType.Decimal)
        '
        'txtBreastFeedPct1
        '
        Me.extBase.SetCanBeNegative(Me.txtBreastFeedPct1, False)
        Me.txtBreastFeedPct1.DataBindings.Add(New TALMEBEX.Infrastructure.Control.WicBinding("Text", Me.bsRatio1, "BFPercentage", True))
        Me.txtBreastFeedPct1.Enabled = False
        Me.extBase.SetIntegerLength(Me.txtBreastFeedPct1, CType(0, Byte))
        Me.txtBreastFeedPct1.Location = New System.Drawing.Point(382, 46)
        Me.txtBreastFeedPct1.MaxLength = 5
        Me.txtBreastFeedPct1.Name = "txtBreastFeedPct1"
        Me.txtBreastFeedPct1.Size = New System.Drawing.Size(26, 20)
        Me.txtBreastFeedPct1.TabIndex = 32
        Me.txtBreastFeedPct1.TabStop = False
        Me.txtBreastFeedPct1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.extBase.SetValueType(Me.txtBreastFeedPct1, TALMEBEX.Infrastructure.Control.AcceptedType.Decimal)
        '
        'txtNonBreastFeed1
        '
        Me.extBase.SetCanBeNegative(Me.txtNonBreastFeed1, False)
        Me.txtNonBreastFeed1.DataBindings.Add(New TALMEBEX.Infrastructure.Control.WicBinding("Text", Me.bsRatio1, "NonBreastFeed", True))
        Me.txtNonBreastFeed1.Enabled = False
        Me.extBase.SetIntegerLength(Me.txtNonBreastFeed1, CType(0, Byte))
        Me.txtNonBreastFeed1.Location = New System.Drawing.Point(410, 46)
        Me.txtNonBreastFeed1.MaxLength = 5
        Me.txtNonBreastFeed1.Name = "txtNonBreastFeed1"
        Me.txtNonBreastFeed1.Size = New System.Drawing.Size(40, 20)
        Me.txtNonBreastFeed1.TabIndex = 33
        Me.txtNonBreastFeed1.TabStop = False
        Me.txtNonBreastFeed1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.extBase.SetValueType(Me.txtNonBreastFeed1, TALMEBEX.Infrastructure.Control.AcceptedType.Decimal)
        '
        'txtNonBreastFeedPct1
        '
        Me.extBase.SetCanBeNegative(Me.txtNonBreastFeedPct1, False)
        Me.txtNonBreastFeedPct1.DataBindings.Add(New TALMEBEX.Infrastructure.Control.WicBinding("Text", Me.bsRatio1, "NonBFPercentage", True))
        Me.txtNonBreastFeedPct1.Enabled = False
        Me.extBase.SetIntegerLength(Me.txtNonBreastFeedPct1, CType(0, Byte))
        Me.txtNonBreastFeedPct1.Location = New System.Drawing.Point(452, 46)
        Me.txtNonBreastFeedPct1.MaxLength = 5
        Me.txtNonBreastFeedPct1.Name = "txtNonBreastFeedPct1"
        Me.txtNonBreastFeedPct1.Size = New System.Drawing.Size(26, 20)
        Me.txtNonBreastFeedPct1.TabIndex = 34
        Me.txtNonBreastFeedPct1.TabStop = False
        Me.txtNonBreastFeedPct1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.extBase.SetValueType(Me.txtNonBreastFeedPct1, TALMEBEX.Infrastructure.Control.AcceptedType.Decimal)
        '
        'txtTotalParticipants1
        '
        Me.extBase.SetCanBeNegative(Me.txtTotalParticipants1, False)
        Me.txtTotalParticipants1.DataBindings.Add(New TALMEBEX.Infrastructure.Control.WicBinding("Text", Me.bsRatio1, "TotalParticipants", True))
        Me.txtTotalParticipants1.Enabled = False
        Me.extBase.SetIntegerLength(Me.txtTotalParticipants1, CType(0, Byte))
        Me.txtTotalParticipants1.Location = New System.Drawing.Point(484, 46)
        Me.txtTotalParticipants1.MaxLength = 6
        Me.txtTotalParticipants1.Name = "txtTotalParticipants1"
        Me.txtTotalParticipants1.Size = New System.Drawing.Size(50, 20)
        Me.txtTotalParticipants1.TabIndex = 35
        Me.txtTotalParticipants1.TabStop = False
        Me.txtTotalParticipants1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.extBase.SetValueType(Me.txtTotalParticipants1, TALMEBEX.Infrastructure.Control.AcceptedType.Decimal)
        '
        'txtVendorToPart1
        '
        Me.extBase.SetCanBeNegative(Me.txtVendorToPart1, False)
        Me.txtVendorToPart1.DataBindings.Add(New TALMEBEX.Infrastructure.Control.WicBinding("Text", Me.bsRatio1, "Ratio", True))
        Me.txtVendorToPart1.Enabled = False
        Me.extBase.SetIntegerLength(Me.txtVendorToPart1, CType(0, Byte))
        Me.txtVendorToPart1.Location = New System.Drawing.Point(541, 46)
        Me.txtVendorToPart1.MaxLength = 10
        Me.txtVendorToPart1.Name = "txtVendorToPart1"
        Me.txtVendorToPart1.Size = New System.Drawing.Size(59, 20)
        Me.txtVendorToPart1.TabIndex = 36
        Me.txtVendorToPart1.TabStop = False
        Me.txtVendorToPart1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.extBase.SetValueType(Me.txtVendorToPart1, TALMEBEX.Infrastructure.Control.AcceptedType.Decimal)
        '
        'txtVendorToPart2
        '
        Me.extBase.SetCanBeNegative(Me.txtVendorToPart2, False)
        Me.txtVendorToPart2.DataBindings.Add(New TALMEBEX.Infrastructure.Control.WicBinding("Text", Me.bsRatio2, "Ratio", True))
        Me.txtVendorToPart2.Enabled = False
        Me.extBase.SetIntegerLength(Me.txtVendorToPart2, CType(0, Byte))
        Me.txtVendorToPart2.Location = New System.Drawing.Point(541, 72)
        Me.txtVendorToPart2.MaxLength = 10
        Me.txtVendorToPart2.Name = "txtVendorToPart2"
        Me.txtVendorToPart2.Size = New System.Drawing.Size(59, 20)
        Me.txtVendorToPart2.TabIndex = 50
        Me.txtVendorToPart2.TabStop = False
        Me.txtVendorToPart2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.extBase.SetValueType(Me.txtVendorToPart2, TALMEBEX.Infrastructure.Control.AcceptedType.Decimal)
        '
        'bsRatio2
        '
        Me.bsRatio2.AllowNew = True
        Me.bsRatio2.DataMember = "Ratio2"
        Me.bsRatio2.DataSource = GetType(VendorParticipantRatioPopUpPresenter)
        '
        'txtTotalParticipants2
        '
        Me.extBase.SetCanBeNegative(Me.txtTotalParticipants2, False)
        Me.txtTotalParticipants2.DataBindings.Add(New TALMEBEX.Infrastructure.Control.WicBinding("Text", Me.bsRatio2, "TotalParticipants", True))
        Me.txtTotalParticipants2.Enabled = False
        Me.extBase.SetIntegerLength(Me.txtTotalParticipants2, CType(0, Byte))
        Me.txtTotalParticipants2.Location = New System.Drawing.Point(484, 72)
        Me.txtTotalParticipants2.MaxLength = 6
        Me.txtTotalParticipants2.Name = "txtTotalParticipants2"
        Me.txtTotalParticipants2.Size = New System.Drawing.Size(50, 20)
        Me.txtTotalParticipants2.TabIndex = 49
        Me.txtTotalParticipants2.TabStop = False
        Me.txtTotalParticipants2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.extBase.SetValueType(Me.txtTotalParticipants2, TALMEBEX.Infrastructure.Control.AcceptedType.Decimal)
        '
        'txtNonBreastFeedPct2
        '
        Me.extBase.SetCanBeNegative(Me.txtNonBreastFeedPct2, False)
        Me.txtNonBreastFeedPct2.DataBindings.Add(New TALMEBEX.Infrastructure.Control.WicBinding("Text", Me.bsRatio2, "NonBFPercentage", True))
        Me.txtNonBreastFeedPct2.Enabled = False
        Me.extBase.SetIntegerLength(Me.txtNonBreastFeedPct2, CType(0, Byte))
        Me.txtNonBreastFeedPct2.Location = New System.Drawing.Point(452, 72)
        Me.txtNonBreastFeedPct2.MaxLength = 5
        Me.txtNonBreastFeedPct2.Name = "txtNonBreastFeedPct2"
        Me.txtNonBreastFeedPct2.Size = New System.Drawing.Size(26, 20)
        Me.txtNonBreastFeedPct2.TabIndex = 48
        Me.txtNonBreastFeedPct2.TabStop = False
        Me.txtNonBreastFeedPct2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.extBase.SetValueType(Me.txtNonBreastFeedPct2, TALMEBEX.Infrastructure.Control.AcceptedType.Decimal)
        '
        'txtNonBreastFeed2
        '
        Me.extBase.SetCanBeNegative(Me.txtNonBreastFeed2, False)
        Me.txtNonBreastFeed2.DataBindings.Add(New TALMEBEX.Infrastructure.Control.WicBinding("Text", Me.bsRatio2, "NonBreastFeed", True))
        Me.txtNonBreastFeed2.Enabled = False
        Me.extBase.SetIntegerLength(Me.txtNonBreastFeed2, CType(0, Byte))
        Me.txtNonBreastFeed2.Location = New System.Drawing.Point(410, 72)
        Me.txtNonBreastFeed2.MaxLength = 5
        Me.txtNonBreastFeed2.Name = "txtNonBreastFeed2"
        Me.txtNonBreastFeed2.Size = New System.Drawing.Size(40, 20)
        Me.txtNonBreastFeed2.TabIndex = 47
        Me.txtNonBreastFeed2.TabStop = False
        Me.txtNonBreastFeed2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.extBase.SetValueType(Me.txtNonBreastFeed2, TALMEBEX.Infrastructure.Control.AcceptedType.Decimal)
        '
        'txtBreastFeedPct2
        '
        Me.extBase.SetCanBeNegative(Me.txtBreastFeedPct2, False)
        Me.txtBreastFeedPct2.DataBindings.Add(New TALMEBEX.Infrastructure.Control.WicBinding("Text", Me.bsRatio2, "BFPercentage", True))
        Me.txtBreastFeedPct2.Enabled = False
        Me.extBase.SetIntegerLength(Me.txtBreastFeedPct2, CType(0, Byte))
        Me.txtBreastFeedPct2.Location = New System.Drawing.Point(382, 72)
        Me.txtBreastFeedPct2.MaxLength = 5
        Me.txtBreastFeedPct2.Name = "txtBreastFeedPct2"
        Me.txtBreastFeedPct2.Size = New System.Drawing.Size(26, 20)
        Me.txtBreastFeedPct2.TabIndex = 46
        Me.txtBreastFeedPct2.TabStop = False
        Me.txtBreastFeedPct2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.extBase.SetValueType(Me.txtBreastFeedPct2, TALMEBEX.Infrastructure.Control.AcceptedType.Decimal)
        '
        'txtBreastFeed2
        '
        Me.extBase.SetCanBeNegative(Me.txtBreastFeed2, False)
        Me.txtBreastFeed2.DataBindings.Add(New TALMEBEX.Infrastructure.Control.WicBinding("Text", Me.bsRatio2, "BreastFeed", True))
        Me.txtBreastFeed2.Enabled = False
        Me.extBase.SetIntegerLength(Me.txtBreastFeed2, CType(0, Byte))
        Me.txtBreastFeed2.Location = New System.Drawing.Point(340, 72)
        Me.txtBreastFeed2.MaxLength = 5
        Me.txtBreastFeed2.Name = "txtBreastFeed2"
        Me.txtBreastFeed2.Size = New System.Drawing.Size(40, 20)
        Me.txtBreastFeed2.TabIndex = 45
        Me.txtBreastFeed2.TabStop = False
        Me.txtBreastFeed2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.extBase.SetValueType(Me.txtBreastFeed2, TALMEBEX.Infrastructure.Control.AcceptedType.Decimal)
        '
        'txtPregnantPct2
        '
        Me.extBase.SetCanBeNegative(Me.txtPregnantPct2, False)
        Me.txtPregnantPct2.DataBindings.Add(New TALMEBEX.Infrastructure.Control.WicBinding("Text", Me.bsRatio2, "PregnantPercentage", True))
        Me.txtPregnantPct2.Enabled = False
        Me.extBase.SetIntegerLength(Me.txtPregnantPct2, CType(0, Byte))
        Me.txtPregnantPct2.Location = New System.Drawing.Point(312, 72)
        Me.txtPregnantPct2.MaxLength = 5
        Me.txtPregnantPct2.Name = "txtPregnantPct2"
        Me.txtPregnantPct2.Size = New System.Drawing.Size(26, 20)
        Me.txtPregnantPct2.TabIndex = 44
        Me.txtPregnantPct2.TabStop = False
        Me.txtPregnantPct2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.extBase.SetValueType(Me.txtPregnantPct2, TALMEBEX.Infrastructure.Control.AcceptedType.Decimal)
        '
        'txtChild2
        '
        Me.extBase.SetCanBeNegative(Me.txtChild2, False)
        Me.txtChild2.DataBindings.Add(New TALMEBEX.Infrastructure.Control.WicBinding("Text", Me.bsRatio2, "Child", True))
        Me.txtChild2.Enabled = False
        Me.extBase.SetIntegerLength(Me.txtChild2, CType(0, Byte))
        Me.txtChild2.Location = New System.Drawing.Point(200, 72)
        Me.txtChild2.MaxLength = 5
        Me.txtChild2.Name = "txtChild2"
        Me.txtChild2.Size = New System.Drawing.Size(40, 20)
        Me.txtChild2.TabIndex = 43
        Me.txtChild2.TabStop = False
        Me.txtChild2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.extBase.SetValueType(Me.txtChild2, TALMEBEX.Infrastructure.Control.AcceptedType.Decimal)
        '
        'txtChildPct2
        '
        Me.extBase.SetCanBeNegative(Me.txtChildPct2, False)
        Me.txtChildPct2.DataBindings.Add(New TALMEBEX.Infrastructure.Control.WicBinding("Text", Me.bsRatio2, "ChildPercentage", True))
        Me.txtChildPct2.Enabled = False
        Me.extBase.SetIntegerLength(Me.txtChildPct2, CType(0, Byte))
        Me.txtChildPct2.Location = New System.Drawing.Point(242, 72)
        Me.txtChildPct2.MaxLength = 5
        Me.txtChildPct2.Name = "txtChildPct2"
        Me.txtChildPct2.Size = New System.Drawing.Size(26, 20)
        Me.txtChildPct2.TabIndex = 42
        Me.txtChildPct2.TabStop = False
        Me.txtChildPct2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.extBase.SetValueType(Me.txtChildPct2, TALMEBEX.Infrastructure.Control.AcceptedType.Decimal)
        '
        'txtInfantPct2
        '
        Me.extBase.SetCanBeNegative(Me.txtInfantPct2, False)
        Me.txtInfantPct2.DataBindings.Add(New TALMEBEX.Infrastructure.Control.WicBinding("Text", Me.bsRatio2, "InfantPercentage", True))
        Me.txtInfantPct2.Enabled = False
        Me.extBase.SetIntegerLength(Me.txtInfantPct2, CType(0, Byte))
        Me.txtInfantPct2.Location = New System.Drawing.Point(172, 72)
        Me.txtInfantPct2.MaxLength = 5
        Me.txtInfantPct2.Name = "txtInfantPct2"
        Me.txtInfantPct2.Size = New System.Drawing.Size(26, 20)
        Me.txtInfantPct2.TabIndex = 41
        Me.txtInfantPct2.TabStop = False
        Me.txtInfantPct2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.extBase.SetValueType(Me.txtInfantPct2, TALMEBEX.Infrastructure.Control.AcceptedType.Decimal)
        '
        'txtPregnant2
        '
        Me.extBase.SetCanBeNegative(Me.txtPregnant2, False)
        Me.txtPregnant2.DataBindings.Add(New TALMEBEX.Infrastructure.Control.WicBinding("Text", Me.bsRatio2, "Pregnant", True))
        Me.txtPregnant2.Enabled = False
        Me.extBase.SetIntegerLength(Me.txtPregnant2, CType(0, Byte))
        Me.txtPregnant2.Location = New System.Drawing.Point(270, 72)
        Me.txtPregnant2.MaxLength = 5
        Me.txtPregnant2.Name = "txtPregnant2"
        Me.txtPregnant2.Size = New System.Drawing.Size(40, 20)
        Me.txtPregnant2.TabIndex = 40
        Me.txtPregnant2.TabStop = False
        Me.txtPregnant2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.extBase.SetValueType(Me.txtPregnant2, TALMEBEX.Infrastructure.Control.AcceptedType.Decimal)
        '
        'txtInfant2
        '
        Me.extBase.SetCanBeNegative(Me.txtInfant2, False)
        Me.txtInfant2.DataBindings.Add(New TALMEBEX.Infrastructure.Control.WicBinding("Text", Me.bsRatio2, "Infants", True))
        Me.txtInfant2.Enabled = False
        Me.extBase.SetIntegerLength(Me.txtInfant2, CType(0, Byte))
        Me.txtInfant2.Location = New System.Drawing.Point(130, 72)
        Me.txtInfant2.MaxLength = 5
        Me.txtInfant2.Name = "txtInfant2"
        Me.txtInfant2.Size = New System.Drawing.Size(40, 20)
        Me.txtInfant2.TabIndex = 39
        Me.txtInfant2.TabStop = False
        Me.txtInfant2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.extBase.SetValueType(Me.txtInfant2, TALMEBEX.Infrastructure.Control.AcceptedType.Decimal)
        '
        'txtTotalVendors2
        '
        Me.extBase.SetCanBeNegative(Me.txtTotalVendors2, False)
        Me.txtTotalVendors2.DataBindings.Add(New TALMEBEX.Infrastructure.Control.WicBinding("Text", Me.bsRatio2, "TotalVendors", True))
        Me.txtTotalVendors2.Enabled = False
        Me.extBase.SetIntegerLength(Me.txtTotalVendors2, CType(0, Byte))
        Me.txtTotalVendors2.Location = New System.Drawing.Point(56, 72)
        Me.txtTotalVendors2.MaxLength = 3
        Me.txtTotalVendors2.Name = "txtTotalVendors2"
        Me.txtTotalVendors2.Size = New System.Drawing.Size(68, 20)
        Me.txtTotalVendors2.TabIndex = 38
        Me.txtTotalVendors2.TabStop = False
        Me.txtTotalVendors2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.extBase.SetValueType(Me.txtTotalVendors2, TALMEBEX.Infrastructure.Control.AcceptedType.Decimal)
        '
        'txtZipCode2
        '
        Me.extBase.SetCanBeNegative(Me.txtZipCode2, False)
        Me.txtZipCode2.DataBindings.Add(New TALMEBEX.Infrastructure.Control.WicBinding("Text", Me.bsZipCode, "ZipCode2", True))
        Me.extBase.SetIntegerLength(Me.txtZipCode2, CType(0, Byte))
        Me.txtZipCode2.Location = New System.Drawing.Point(7, 72)
        Me.txtZipCode2.MaxLength = 5
        Me.txtZipCode2.Name = "txtZipCode2"
        Me.txtZipCode2.Size = New System.Drawing.Size(40, 20)
        Me.txtZipCode2.TabIndex = 2
        Me.extBase.SetValueType(Me.txtZipCode2, TALMEBEX.Infrastructure.Control.AcceptedType.Int32)
        '
        'txtVendorToPart3
        '
        Me.extBase.SetCanBeNegative(Me.txtVendorToPart3, False)
        Me.txtVendorToPart3.DataBindings.Add(New TALMEBEX.Infrastructure.Control.WicBinding("Text", Me.bsRatio3, "Ratio", True))
        Me.txtVendorToPart3.Enabled = False
        Me.extBase.SetIntegerLength(Me.txtVendorToPart3, CType(0, Byte))
        Me.txtVendorToPart3.Location = New System.Drawing.Point(541, 98)
        Me.txtVendorToPart3.MaxLength = 10
        Me.txtVendorToPart3.Name = "txtVendorToPart3"
        Me.txtVendorToPart3.Size = New System.Drawing.Size(59, 20)
        Me.txtVendorToPart3.TabIndex = 64
        Me.txtVendorToPart3.TabStop = False
        Me.txtVendorToPart3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.extBase.SetValueType(Me.txtVendorToPart3, TALMEBEX.Infrastructure.Control.AcceptedType.Decimal)
        '
        'bsRatio3
        '
        Me.bsRatio3.AllowNew = True
        Me.bsRatio3.DataMember = "Ratio3"
        Me.bsRatio3.DataSource = GetType(VendorParticipantRatioPopUpPresenter)
        '
        'txtTotalParticipants3
        '
        Me.extBase.SetCanBeNegative(Me.txtTotalParticipants3, False)
        Me.txtTotalParticipants3.DataBindings.Add(New TALMEBEX.Infrastructure.Control.WicBinding("Text", Me.bsRatio3, "TotalParticipants", True))
        Me.txtTotalParticipants3.Enabled = False
        Me.extBase.SetIntegerLength(Me.txtTotalParticipants3, CType(0, Byte))
        Me.txtTotalParticipants3.Location = New System.Drawing.Point(484, 98)
        Me.txtTotalParticipants3.MaxLength = 6
        Me.txtTotalParticipants3.Name = "txtTotalParticipants3"
        Me.txtTotalParticipants3.Size = New System.Drawing.Size(50, 20)
        Me.txtTotalParticipants3.TabIndex = 63
        Me.txtTotalParticipants3.TabStop = False
        Me.txtTotalParticipants3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.extBase.SetValueType(Me.txtTotalParticipants3, TALMEBEX.Infrastructure.Control.AcceptedType.Decimal)
        '
        'txtNonBreastFeedPct3
        '
        Me.extBase.SetCanBeNegative(Me.txtNonBreastFeedPct3, False)
        Me.txtNonBreastFeedPct3.DataBindings.Add(New TALMEBEX.Infrastructure.Control.WicBinding("Text", Me.bsRatio3, "NonBFPercentage", True))
        Me.txtNonBreastFeedPct3.Enabled = False
        Me.extBase.SetIntegerLength(Me.txtNonBreastFeedPct3, CType(0, Byte))
        Me.txtNonBreastFeedPct3.Location = New System.Drawing.Point(452, 98)
        Me.txtNonBreastFeedPct3.MaxLength = 5
        Me.txtNonBreastFeedPct3.Name = "txtNonBreastFeedPct3"
        Me.txtNonBreastFeedPct3.Size = New System.Drawing.Size(26, 20)
        Me.txtNonBreastFeedPct3.TabIndex = 62
        Me.txtNonBreastFeedPct3.TabStop = False
        Me.txtNonBreastFeedPct3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.extBase.SetValueType(Me.txtNonBreastFeedPct3, TALMEBEX.Infrastructure.Control.AcceptedType.Decimal)
        '
        'txtNonBreastFeed3
        '
        Me.extBase.SetCanBeNegative(Me.txtNonBreastFeed3, False)
        Me.txtNonBreastFeed3.DataBindings.Add(New TALMEBEX.Infrastructure.Control.WicBinding("Text", Me.bsRatio3, "NonBreastFeed", True))
        Me.txtNonBreastFeed3.Enabled = False
        Me.extBase.SetIntegerLength(Me.txtNonBreastFeed3, CType(0, Byte))
        Me.txtNonBreastFeed3.Location = New System.Drawing.Point(410, 98)
        Me.txtNonBreastFeed3.MaxLength = 5
        Me.txtNonBreastFeed3.Name = "txtNonBreastFeed3"
        Me.txtNonBreastFeed3.Size = New System.Drawing.Size(40, 20)
        Me.txtNonBreastFeed3.TabIndex = 61
        Me.txtNonBreastFeed3.TabStop = False
        Me.txtNonBreastFeed3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.extBase.SetValueType(Me.txtNonBreastFeed3, TALMEBEX.Infrastructure.Control.AcceptedType.Decimal)
        '
        'txtBreastFeedPct3
        '
        Me.extBase.SetCanBeNegative(Me.txtBreastFeedPct3, False)
        Me.txtBreastFeedPct3.DataBindings.Add(New TALMEBEX.Infrastructure.Control.WicBinding("Text", Me.bsRatio3, "BFPercentage", True))
        Me.txtBreastFeedPct3.Enabled = False
        Me.extBase.SetIntegerLength(Me.txtBreastFeedPct3, CType(0, Byte))
        Me.txtBreastFeedPct3.Location = New System.Drawing.Point(382, 98)
        Me.txtBreastFeedPct3.MaxLength = 5
        Me.txtBreastFeedPct3.Name = "txtBreastFeedPct3"
        Me.txtBreastFeedPct3.Size = New System.Drawing.Size(26, 20)
        Me.txtBreastFeedPct3.TabIndex = 60
        Me.txtBreastFeedPct3.TabStop = False
        Me.txtBreastFeedPct3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.extBase.SetValueType(Me.txtBreastFeedPct3, TALMEBEX.Infrastructure.Control.AcceptedType.Decimal)
        '
        'txtBreastFeed3
        '
        Me.extBase.SetCanBeNegative(Me.txtBreastFeed3, False)
        Me.txtBreastFeed3.DataBindings.Add(New TALMEBEX.Infrastructure.Control.WicBinding("Text", Me.bsRatio3, "BreastFeed", True))
        Me.txtBreastFeed3.Enabled = False
        Me.extBase.SetIntegerLength(Me.txtBreastFeed3, CType(0, Byte))
        Me.txtBreastFeed3.Location = New System.Drawing.Point(340, 98)
        Me.txtBreastFeed3.MaxLength = 5
        Me.txtBreastFeed3.Name = "txtBreastFeed3"
        Me.txtBreastFeed3.Size = New System.Drawing.Size(40, 20)
        Me.txtBreastFeed3.TabIndex = 59
        Me.txtBreastFeed3.TabStop = False
        Me.txtBreastFeed3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.extBase.SetValueType(Me.txtBreastFeed3, TALMEBEX.Infrastructure.Control.AcceptedType.Decimal)
        '
        'txtPregnantPct3
        '
        Me.extBase.SetCanBeNegative(Me.txtPregnantPct3, False)
        Me.txtPregnantPct3.DataBindings.Add(New TALMEBEX.Infrastructure.Control.WicBinding("Text", Me.bsRatio3, "PregnantPercentage", True))
        Me.txtPregnantPct3.Enabled = False
        Me.extBase.SetIntegerLength(Me.txtPregnantPct3, CType(0, Byte))
        Me.txtPregnantPct3.Location = New System.Drawing.Point(312, 98)
        Me.txtPregnantPct3.MaxLength = 5
        Me.txtPregnantPct3.Name = "txtPregnantPct3"
        Me.txtPregnantPct3.Size = New System.Drawing.Size(26, 20)
        Me.txtPregnantPct3.TabIndex = 58
        Me.txtPregnantPct3.TabStop = False
        Me.txtPregnantPct3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.extBase.SetValueType(Me.txtPregnantPct3, TALMEBEX.Infrastructure.Control.AcceptedType.Decimal)
        '
        'txtChild3
        '
        Me.extBase.SetCanBeNegative(Me.txtChild3, False)
        Me.txtChild3.DataBindings.Add(New TALMEBEX.Infrastructure.Control.WicBinding("Text", Me.bsRatio3, "Child", True))
        Me.txtChild3.Enabled = False
        Me.extBase.SetIntegerLength(Me.txtChild3, CType(0, Byte))
        Me.txtChild3.Location = New System.Drawing.Point(200, 98)
        Me.txtChild3.MaxLength = 5
        Me.txtChild3.Name = "txtChild3"
        Me.txtChild3.Size = New System.Drawing.Size(40, 20)
        Me.txtChild3.TabIndex = 57
        Me.txtChild3.TabStop = False
        Me.txtChild3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.extBase.SetValueType(Me.txtChild3, TALMEBEX.Infrastructure.Control.AcceptedType.Decimal)
        '
        'txtChildPct3
        '
        Me.extBase.SetCanBeNegative(Me.txtChildPct3, False)
        Me.txtChildPct3.DataBindings.Add(New TALMEBEX.Infrastructure.Control.WicBinding("Text", Me.bsRatio3, "ChildPercentage", True))
        Me.txtChildPct3.Enabled = False
        Me.extBase.SetIntegerLength(Me.txtChildPct3, CType(0, Byte))
        Me.txtChildPct3.Location = New System.Drawing.Point(242, 98)
        Me.txtChildPct3.MaxLength = 5
        Me.txtChildPct3.Name = "txtChildPct3"
        Me.txtChildPct3.Size = New System.Drawing.Size(26, 20)
        Me.txtChildPct3.TabIndex = 56
        Me.txtChildPct3.TabStop = False
        Me.txtChildPct3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.extBase.SetValueType(Me.txtChildPct3, TALMEBEX.Infrastructure.Control.AcceptedType.Decimal)
        '
        'txtInfantPct3
        '
        Me.extBase.SetCanBeNegative(Me.txtInfantPct3, False)
        Me.txtInfantPct3.DataBindings.Add(New TALMEBEX.Infrastructure.Control.WicBinding("Text", Me.bsRatio3, "InfantPercentage", True))
        Me.txtInfantPct3.Enabled = False
        Me.extBase.SetIntegerLength(Me.txtInfantPct3, CType(0, Byte))
        Me.txtInfantPct3.Location = New System.Drawing.Point(172, 98)
        Me.txtInfantPct3.MaxLength = 5
        Me.txtInfantPct3.Name = "txtInfantPct3"
        Me.txtInfantPct3.Size = New System.Drawing.Size(26, 20)
        Me.txtInfantPct3.TabIndex = 55
        Me.txtInfantPct3.TabStop = False
        Me.txtInfantPct3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.extBase.SetValueType(Me.txtInfantPct3, TALMEBEX.Infrastructure.Control.AcceptedType.Decimal)
        '
        'txtPregnant3
        '
        Me.extBase.SetCanBeNegative(Me.txtPregnant3, False)
        Me.txtPregnant3.DataBindings.Add(New TALMEBEX.Infrastructure.Control.WicBinding("Text", Me.bsRatio3, "Pregnant", True))
        Me.txtPregnant3.Enabled = False
        Me.extBase.SetIntegerLength(Me.txtPregnant3, CType(0, Byte))
        Me.txtPregnant3.Location = New System.Drawing.Point(270, 98)
        Me.txtPregnant3.MaxLength = 5
        Me.txtPregnant3.Name = "txtPregnant3"
        Me.txtPregnant3.Size = New System.Drawing.Size(40, 20)
        Me.txtPregnant3.TabIndex = 54
        Me.txtPregnant3.TabStop = False
        Me.txtPregnant3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.extBase.SetValueType(Me.txtPregnant3, TALMEBEX.Infrastructure.Control.AcceptedType.Decimal)
        '
        'txtInfant3
        '
        Me.extBase.SetCanBeNegative(Me.txtInfant3, False)
        Me.txtInfant3.DataBindings.Add(New TALMEBEX.Infrastructure.Control.WicBinding("Text", Me.bsRatio3, "Infants", True))
        Me.txtInfant3.Enabled = False
        Me.extBase.SetIntegerLength(Me.txtInfant3, CType(0, Byte))
        Me.txtInfant3.Location = New System.Drawing.Point(130, 98)
        Me.txtInfant3.MaxLength = 5
        Me.txtInfant3.Name = "txtInfant3"
        Me.txtInfant3.Size = New System.Drawing.Size(40, 20)
        Me.txtInfant3.TabIndex = 53
        Me.txtInfant3.TabStop = False
        Me.txtInfant3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.extBase.SetValueType(Me.txtInfant3, TALMEBEX.Infrastructure.Control.AcceptedType.Decimal)
        '
        'txtTotalVendors3
        '
        Me.extBase.SetCanBeNegative(Me.txtTotalVendors3, False)
        Me.txtTotalVendors3.DataBindings.Add(New TALMEBEX.Infrastructure.Control.WicBinding("Text", Me.bsRatio3, "TotalVendors", True))
        Me.txtTotalVendors3.Enabled = False
        Me.extBase.SetIntegerLength(Me.txtTotalVendors3, CType(0, Byte))
        Me.txtTotalVendors3.Location = New System.Drawing.Point(56, 98)
        Me.txtTotalVendors3.MaxLength = 3
        Me.txtTotalVendors3.Name = "txtTotalVendors3"
        Me.txtTotalVendors3.Size = New System.Drawing.Size(68, 20)
        Me.txtTotalVendors3.TabIndex = 52
        Me.txtTotalVendors3.TabStop = False
        Me.txtTotalVendors3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.extBase.SetValueType(Me.txtTotalVendors3, TALMEBEX.Infrastructure.Control.AcceptedType.Decimal)
        '
        'txtZipCode3
        '
        Me.extBase.SetCanBeNegative(Me.txtZipCode3, False)
        Me.txtZipCode3.DataBindings.Add(New TALMEBEX.Infrastructure.Control.WicBinding("Text", Me.bsZipCode, "ZipCode3", True))
        Me.extBase.SetIntegerLength(Me.txtZipCode3, CType(0, Byte))
        Me.txtZipCode3.Location = New System.Drawing.Point(7, 98)
        Me.txtZipCode3.MaxLength = 5
        Me.txtZipCode3.Name = "txtZipCode3"
        Me.txtZipCode3.Size = New System.Drawing.Size(40, 20)
        Me.txtZipCode3.TabIndex = 3
        Me.extBase.SetValueType(Me.txtZipCode3, TALMEBEX.Infrastructure.Control.AcceptedType.Int32)
        '
        'txtVendorToPart4
        '
        Me.extBase.SetCanBeNegative(Me.txtVendorToPart4, False)
        Me.txtVendorToPart4.DataBindings.Add(New TALMEBEX.Infrastructure.Control.WicBinding("Text", Me.bsRatio4, "Ratio", True))
        Me.txtVendorToPart4.Enabled = False
        Me.extBase.SetIntegerLength(Me.txtVendorToPart4, CType(0, Byte))
        Me.txtVendorToPart4.Location = New System.Drawing.Point(541, 124)
        Me.txtVendorToPart4.MaxLength = 10
        Me.txtVendorToPart4.Name = "txtVendorToPart4"
        Me.txtVendorToPart4.Size = New System.Drawing.Size(59, 20)
        Me.txtVendorToPart4.TabIndex = 78
        Me.txtVendorToPart4.TabStop = False
        Me.txtVendorToPart4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.extBase.SetValueType(Me.txtVendorToPart4, TALMEBEX.Infrastructure.Control.AcceptedType.Decimal)
        '
        'bsRatio4
        '
        Me.bsRatio4.AllowNew = True
        Me.bsRatio4.DataMember = "Ratio4"
        Me.bsRatio4.DataSource = GetType(VendorParticipantRatioPopUpPresenter)
        '
        'txtTotalParticipants4
        '
        Me.extBase.SetCanBeNegative(Me.txtTotalParticipants4, False)
        Me.txtTotalParticipants4.DataBindings.Add(New TALMEBEX.Infrastructure.Control.WicBinding("Text", Me.bsRatio4, "TotalParticipants", True))
        Me.txtTotalParticipants4.Enabled = False
        Me.extBase.SetIntegerLength(Me.txtTotalParticipants4, CType(0, Byte))
        Me.txtTotalParticipants4.Location = New System.Drawing.Point(484, 124)
        Me.txtTotalParticipants4.MaxLength = 6
        Me.txtTotalParticipants4.Name = "txtTotalParticipants4"
        Me.txtTotalParticipants4.Size = New System.Drawing.Size(50, 20)
        Me.txtTotalParticipants4.TabIndex = 77
        Me.txtTotalParticipants4.TabStop = False
        Me.txtTotalParticipants4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.extBase.SetValueType(Me.txtTotalParticipants4, TALMEBEX.Infrastructure.Control.AcceptedType.Decimal)
        '
        'txtNonBreastFeedPct4
        '
        Me.extBase.SetCanBeNegative(Me.txtNonBreastFeedPct4, False)
        Me.txtNonBreastFeedPct4.DataBindings.Add(New TALMEBEX.Infrastructure.Control.WicBinding("Text", Me.bsRatio4, "NonBFPercentage", True))
        Me.txtNonBreastFeedPct4.Enabled = False
        Me.extBase.SetIntegerLength(Me.txtNonBreastFeedPct4, CType(0, Byte))
        Me.txtNonBreastFeedPct4.Location = New System.Drawing.Point(452, 124)
        Me.txtNonBreastFeedPct4.MaxLength = 5
        Me.txtNonBreastFeedPct4.Name = "txtNonBreastFeedPct4"
        Me.txtNonBreastFeedPct4.Size = New System.Drawing.Size(26, 20)
        Me.txtNonBreastFeedPct4.TabIndex = 76
        Me.txtNonBreastFeedPct4.TabStop = False
        Me.txtNonBreastFeedPct4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.extBase.SetValueType(Me.txtNonBreastFeedPct4, TALMEBEX.Infrastructure.Control.AcceptedType.Decimal)
        '
        'txtNonBreastFeed4
        '
        Me.extBase.SetCanBeNegative(Me.txtNonBreastFeed4, False)
        Me.txtNonBreastFeed4.DataBindings.Add(New TALMEBEX.Infrastructure.Control.WicBinding("Text", Me.bsRatio4, "NonBreastFeed", True))
        Me.txtNonBreastFeed4.Enabled = False
        Me.extBase.SetIntegerLength(Me.txtNonBreastFeed4, CType(0, Byte))
        Me.txtNonBreastFeed4.Location = New System.Drawing.Point(410, 124)
        Me.txtNonBreastFeed4.MaxLength = 5
        Me.txtNonBreastFeed4.Name = "txtNonBreastFeed4"
        Me.txtNonBreastFeed4.Size = New System.Drawing.Size(40, 20)
        Me.txtNonBreastFeed4.TabIndex = 75
        Me.txtNonBreastFeed4.TabStop = False
        Me.txtNonBreastFeed4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.extBase.SetValueType(Me.txtNonBreastFeed4, TALMEBEX.Infrastructure.Control.AcceptedType.Decimal)
        '
        'txtBreastFeedPct4
        '
        Me.extBase.SetCanBeNegative(Me.txtBreastFeedPct4, False)
        Me.txtBreastFeedPct4.DataBindings.Add(New TALMEBEX.Infrastructure.Control.WicBinding("Text", Me.bsRatio4, "BFPercentage", True))
        Me.txtBreastFeedPct4.Enabled = False
        Me.extBase.SetIntegerLength(Me.txtBreastFeedPct4, CType(0, Byte))
        Me.txtBreastFeedPct4.Location = New System.Drawing.Point(382, 124)
        Me.txtBreastFeedPct4.MaxLength = 5
        Me.txtBreastFeedPct4.Name = "txtBreastFeedPct4"
        Me.txtBreastFeedPct4.Size = New System.Drawing.Size(26, 20)
        Me.txtBreastFeedPct4.TabIndex = 74
        Me.txtBreastFeedPct4.TabStop = False
        Me.txtBreastFeedPct4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.extBase.SetValueType(Me.txtBreastFeedPct4, TALMEBEX.Infrastructure.Control.AcceptedType.Decimal)
        '
        'txtBreastFeed4
        '
        Me.extBase.SetCanBeNegative(Me.txtBreastFeed4, False)
        Me.txtBreastFeed4.DataBindings.Add(New TALMEBEX.Infrastructure.Control.WicBinding("Text", Me.bsRatio4, "BreastFeed", True))
        Me.txtBreastFeed4.Enabled = False
        Me.extBase.SetIntegerLength(Me.txtBreastFeed4, CType(0, Byte))
        Me.txtBreastFeed4.Location = New System.Drawing.Point(340, 124)
        Me.txtBreastFeed4.MaxLength = 5
        Me.txtBreastFeed4.Name = "txtBreastFeed4"
        Me.txtBreastFeed4.Size = New System.Drawing.Size(40, 20)
        Me.txtBreastFeed4.TabIndex = 73
        Me.txtBreastFeed4.TabStop = False
        Me.txtBreastFeed4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.extBase.SetValueType(Me.txtBreastFeed4, TALMEBEX.Infrastructure.Control.AcceptedType.Decimal)
        '
        'txtPregnantPct4
        '
        Me.extBase.SetCanBeNegative(Me.txtPregnantPct4, False)
        Me.txtPregnantPct4.DataBindings.Add(New TALMEBEX.Infrastructure.Control.WicBinding("Text", Me.bsRatio4, "PregnantPercentage", True))
        Me.txtPregnantPct4.Enabled = False
        Me.extBase.SetIntegerLength(Me.txtPregnantPct4, CType(0, Byte))
        Me.txtPregnantPct4.Location = New System.Drawing.Point(312, 124)
        Me.txtPregnantPct4.MaxLength = 5
        Me.txtPregnantPct4.Name = "txtPregnantPct4"
        Me.txtPregnantPct4.Size = New System.Drawing.Size(26, 20)
        Me.txtPregnantPct4.TabIndex = 72
        Me.txtPregnantPct4.TabStop = False
        Me.txtPregnantPct4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.extBase.SetValueType(Me.txtPregnantPct4, TALMEBEX.Infrastructure.Control.AcceptedType.Decimal)
        '
        'txtChild4
        '
        Me.extBase.SetCanBeNegative(Me.txtChild4, False)
        Me.txtChild4.DataBindings.Add(New TALMEBEX.Infrastructure.Control.WicBinding("Text", Me.bsRatio4, "Child", True))
        Me.txtChild4.Enabled = False
        Me.extBase.SetIntegerLength(Me.txtChild4, CType(0, Byte))
        Me.txtChild4.Location = New System.Drawing.Point(200, 124)
        Me.txtChild4.MaxLength = 5
        Me.txtChild4.Name = "txtChild4"
        Me.txtChild4.Size = New System.Drawing.Size(40, 20)
        Me.txtChild4.TabIndex = 71
        Me.txtChild4.TabStop = False
        Me.txtChild4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.extBase.SetValueType(Me.txtChild4, TALMEBEX.Infrastructure.Control.AcceptedType.Decimal)
        '
        'txtChildPct4
        '
        Me.extBase.SetCanBeNegative(Me.txtChildPct4, False)
        Me.txtChildPct4.DataBindings.Add(New TALMEBEX.Infrastructure.Control.WicBinding("Text", Me.bsRatio4, "ChildPercentage", True))
        Me.txtChildPct4.Enabled = False
        Me.extBase.SetIntegerLength(Me.txtChildPct4, CType(0, Byte))
        Me.txtChildPct4.Location = New System.Drawing.Point(242, 124)
        Me.txtChildPct4.MaxLength = 5
        Me.txtChildPct4.Name = "txtChildPct4"
        Me.txtChildPct4.Size = New System.Drawing.Size(26, 20)
        Me.txtChildPct4.TabIndex = 70
        Me.txtChildPct4.TabStop = False
        Me.txtChildPct4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.extBase.SetValueType(Me.txtChildPct4, TALMEBEX.Infrastructure.Control.AcceptedType.Decimal)
        '
        'txtInfantPct4
        '
        Me.extBase.SetCanBeNegative(Me.txtInfantPct4, False)
        Me.txtInfantPct4.DataBindings.Add(New TALMEBEX.Infrastructure.Control.WicBinding("Text", Me.bsRatio4, "InfantPercentage", True))
        Me.txtInfantPct4.Enabled = False
        Me.extBase.SetIntegerLength(Me.txtInfantPct4, CType(0, Byte))
        Me.txtInfantPct4.Location = New System.Drawing.Point(172, 124)
        Me.txtInfantPct4.MaxLength = 5
        Me.txtInfantPct4.Name = "txtInfantPct4"
        Me.txtInfantPct4.Size = New System.Drawing.Size(26, 20)
        Me.txtInfantPct4.TabIndex = 69
        Me.txtInfantPct4.TabStop = False
        Me.txtInfantPct4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.extBase.SetValueType(Me.txtInfantPct4, TALMEBEX.Infrastructure.Control.AcceptedType.Decimal)
        '
        'txtPregnant4
        '
        Me.extBase.SetCanBeNegative(Me.txtPregnant4, False)
        Me.txtPregnant4.DataBindings.Add(New TALMEBEX.Infrastructure.Control.WicBinding("Text", Me.bsRatio4, "Pregnant", True))
        Me.txtPregnant4.Enabled = False
        Me.extBase.SetIntegerLength(Me.txtPregnant4, CType(0, Byte))
        Me.txtPregnant4.Location = New System.Drawing.Point(270, 124)
        Me.txtPregnant4.MaxLength = 5
        Me.txtPregnant4.Name = "txtPregnant4"
        Me.txtPregnant4.Size = New System.Drawing.Size(40, 20)
        Me.txtPregnant4.TabIndex = 68
        Me.txtPregnant4.TabStop = False
        Me.txtPregnant4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.extBase.SetValueType(Me.txtPregnant4, TALMEBEX.Infrastructure.Control.AcceptedType.Decimal)
        '
        'txtInfant4
        '
        Me.extBase.SetCanBeNegative(Me.txtInfant4, False)
        Me.txtInfant4.DataBindings.Add(New TALMEBEX.Infrastructure.Control.WicBinding("Text", Me.bsRatio4, "Infants", True))
        Me.txtInfant4.Enabled = False
        Me.extBase.SetIntegerLength(Me.txtInfant4, CType(0, Byte))
        Me.txtInfant4.Location = New System.Drawing.Point(130, 124)
        Me.txtInfant4.MaxLength = 5
        Me.txtInfant4.Name = "txtInfant4"
        Me.txtInfant4.Size = New System.Drawing.Size(40, 20)
        Me.txtInfant4.TabIndex = 67
        Me.txtInfant4.TabStop = False
        Me.txtInfant4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.extBase.SetValueType(Me.txtInfant4, TALMEBEX.Infrastructure.Control.AcceptedType.Decimal)
        '
        'txtTotalVendors4
        '
        Me.extBase.SetCanBeNegative(Me.txtTotalVendors4, False)
        Me.txtTotalVendors4.DataBindings.Add(New TALMEBEX.Infrastructure.Control.WicBinding("Text", Me.bsRatio4, "TotalVendors", True))
        Me.txtTotalVendors4.Enabled = False
        Me.extBase.SetIntegerLength(Me.txtTotalVendors4, CType(0, Byte))
        Me.txtTotalVendors4.Location = New System.Drawing.Point(56, 124)
        Me.txtTotalVendors4.MaxLength = 3
        Me.txtTotalVendors4.Name = "txtTotalVendors4"
        Me.txtTotalVendors4.Size = New System.Drawing.Size(68, 20)
        Me.txtTotalVendors4.TabIndex = 66
        Me.txtTotalVendors4.TabStop = False
        Me.txtTotalVendors4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.extBase.SetValueType(Me.txtTotalVendors4, TALMEBEX.Infrastructure.Control.AcceptedType.Decimal)
        '
        'txtZipCode4
        '
        Me.extBase.SetCanBeNegative(Me.txtZipCode4, False)
        Me.txtZipCode4.DataBindings.Add(New TALMEBEX.Infrastructure.Control.WicBinding("Text", Me.bsZipCode, "ZipCode4", True))
        Me.extBase.SetIntegerLength(Me.txtZipCode4, CType(0, Byte))
        Me.txtZipCode4.Location = New System.Drawing.Point(7, 124)
        Me.txtZipCode4.MaxLength = 5
        Me.txtZipCode4.Name = "txtZipCode4"
        Me.txtZipCode4.Size = New System.Drawing.Size(40, 20)
        Me.txtZipCode4.TabIndex = 4
        Me.extBase.SetValueType(Me.txtZipCode4, TALMEBEX.Infrastructure.Control.AcceptedType.Int32)
        '
        'txtVendorToPart5
        '
        Me.extBase.SetCanBeNegative(Me.txtVendorToPart5, False)
        Me.txtVendorToPart5.DataBindings.Add(New TALMEBEX.Infrastructure.Control.WicBinding("Text", Me.bsRatio5, "Ratio", True))
        Me.txtVendorToPart5.Enabled = False
        Me.extBase.SetIntegerLength(Me.txtVendorToPart5, CType(0, Byte))
        Me.txtVendorToPart5.Location = New System.Drawing.Point(541, 150)
        Me.txtVendorToPart5.MaxLength = 10
        Me.txtVendorToPart5.Name = "txtVendorToPart5"
        Me.txtVendorToPart5.Size = New System.Drawing.Size(59, 20)
        Me.txtVendorToPart5.TabIndex = 92
        Me.txtVendorToPart5.TabStop = False
        Me.txtVendorToPart5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.extBase.SetValueType(Me.txtVendorToPart5, TALMEBEX.Infrastructure.Control.AcceptedType.Decimal)
        '
        'bsRatio5
        '
        Me.bsRatio5.AllowNew = True
        Me.bsRatio5.DataMember = "Ratio5"
        Me.bsRatio5.DataSource = GetType(VendorParticipantRatioPopUpPresenter)
        '
        'txtTotalParticipants5
        '
        Me.extBase.SetCanBeNegative(Me.txtTotalParticipants5, False)
        Me.txtTotalParticipants5.DataBindings.Add(New TALMEBEX.Infrastructure.Control.WicBinding("Text", Me.bsRatio5, "TotalParticipants", True))
        Me.txtTotalParticipants5.Enabled = False
        Me.extBase.SetIntegerLength(Me.txtTotalParticipants5, CType(0, Byte))
        Me.txtTotalParticipants5.Location = New System.Drawing.Point(484, 150)
        Me.txtTotalParticipants5.MaxLength = 6
        Me.txtTotalParticipants5.Name = "txtTotalParticipants5"
        Me.txtTotalParticipants5.Size = New System.Drawing.Size(50, 20)
        Me.txtTotalParticipants5.TabIndex = 91
        Me.txtTotalParticipants5.TabStop = False
        Me.txtTotalParticipants5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.extBase.SetValueType(Me.txtTotalParticipants5, TALMEBEX.Infrastructure.Control.AcceptedType.Decimal)
        '
        'txtNonBreastFeedPct5
        '
        Me.extBase.SetCanBeNegative(Me.txtNonBreastFeedPct5, False)
        Me.txtNonBreastFeedPct5.DataBindings.Add(New TALMEBEX.Infrastructure.Control.WicBinding("Text", Me.bsRatio5, "NonBFPercentage", True))
        Me.txtNonBreastFeedPct5.Enabled = False
        Me.extBase.SetIntegerLength(Me.txtNonBreastFeedPct5, CType(0, Byte))
        Me.txtNonBreastFeedPct5.Location = New System.Drawing.Point(452, 150)
        Me.txtNonBreastFeedPct5.MaxLength = 5
        Me.txtNonBreastFeedPct5.Name = "txtNonBreastFeedPct5"
        Me.txtNonBreastFeedPct5.Size = New System.Drawing.Size(26, 20)
        Me.txtNonBreastFeedPct5.TabIndex = 90
        Me.txtNonBreastFeedPct5.TabStop = False
        Me.txtNonBreastFeedPct5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.extBase.SetValueType(Me.txtNonBreastFeedPct5, TALMEBEX.Infrastructure.Control.AcceptedType.Decimal)
        '
        'txtNonBreastFeed5
        '
        Me.extBase.SetCanBeNegative(Me.txtNonBreastFeed5, False)
        Me.txtNonBreastFeed5.DataBindings.Add(New TALMEBEX.Infrastructure.Control.WicBinding("Text", Me.bsRatio5, "NonBreastFeed", True))
        Me.txtNonBreastFeed5.Enabled = False
        Me.extBase.SetIntegerLength(Me.txtNonBreastFeed5, CType(0, Byte))
        Me.txtNonBreastFeed5.Location = New System.Drawing.Point(410, 150)
        Me.txtNonBreastFeed5.MaxLength = 5
        Me.txtNonBreastFeed5.Name = "txtNonBreastFeed5"
        Me.txtNonBreastFeed5.Size = New System.Drawing.Size(40, 20)
        Me.txtNonBreastFeed5.TabIndex = 89
        Me.txtNonBreastFeed5.TabStop = False
        Me.txtNonBreastFeed5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.extBase.SetValueType(Me.txtNonBreastFeed5, TALMEBEX.Infrastructure.Control.AcceptedType.Decimal)
        '
        'txtBreastFeedPct5
        '
        Me.extBase.SetCanBeNegative(Me.txtBreastFeedPct5, False)
        Me.txtBreastFeedPct5.DataBindings.Add(New TALMEBEX.Infrastructure.Control.WicBinding("Text", Me.bsRatio5, "BFPercentage", True))
        Me.txtBreastFeedPct5.Enabled = False
        Me.extBase.SetIntegerLength(Me.txtBreastFeedPct5, CType(0, Byte))
        Me.txtBreastFeedPct5.Location = New System.Drawing.Point(382, 150)
        Me.txtBreastFeedPct5.MaxLength = 5
        Me.txtBreastFeedPct5.Name = "txtBreastFeedPct5"
        Me.txtBreastFeedPct5.Size = New System.Drawing.Size(26, 20)
        Me.txtBreastFeedPct5.TabIndex = 88
        Me.txtBreastFeedPct5.TabStop = False
        Me.txtBreastFeedPct5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.extBase.SetValueType(Me.txtBreastFeedPct5, TALMEBEX.Infrastructure.Control.AcceptedType.Decimal)
        '
        'txtBreastFeed5
        '
        Me.extBase.SetCanBeNegative(Me.txtBreastFeed5, False)
        Me.txtBreastFeed5.DataBindings.Add(New TALMEBEX.Infrastructure.Control.WicBinding("Text", Me.bsRatio5, "BreastFeed", True))
        Me.txtBreastFeed5.Enabled = False
        Me.extBase.SetIntegerLength(Me.txtBreastFeed5, CType(0, Byte))
        Me.txtBreastFeed5.Location = New System.Drawing.Point(340, 150)
        Me.txtBreastFeed5.MaxLength = 5
        Me.txtBreastFeed5.Name = "txtBreastFeed5"
        Me.txtBreastFeed5.Size = New System.Drawing.Size(40, 20)
        Me.txtBreastFeed5.TabIndex = 87
        Me.txtBreastFeed5.TabStop = False
        Me.txtBreastFeed5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.extBase.SetValueType(Me.txtBreastFeed5, TALMEBEX.Infrastructure.Control.AcceptedType.Decimal)
        '
        'txtPregnantPct5
        '
        Me.extBase.SetCanBeNegative(Me.txtPregnantPct5, False)
        Me.txtPregnantPct5.DataBindings.Add(New TALMEBEX.Infrastructure.Control.WicBinding("Text", Me.bsRatio5, "PregnantPercentage", True))
        Me.txtPregnantPct5.Enabled = False
        Me.extBase.SetIntegerLength(Me.txtPregnantPct5, CType(0, Byte))
        Me.txtPregnantPct5.Location = New System.Drawing.Point(312, 150)
        Me.txtPregnantPct5.MaxLength = 5
        Me.txtPregnantPct5.Name = "txtPregnantPct5"
        Me.txtPregnantPct5.Size = New System.Drawing.Size(26, 20)
        Me.txtPregnantPct5.TabIndex = 86
        Me.txtPregnantPct5.TabStop = False
        Me.txtPregnantPct5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.extBase.SetValueType(Me.txtPregnantPct5, TALMEBEX.Infrastructure.Control.AcceptedType.Decimal)
        '
        'txtChild5
        '
        Me.extBase.SetCanBeNegative(Me.txtChild5, False)
        Me.txtChild5.DataBindings.Add(New TALMEBEX.Infrastructure.Control.WicBinding("Text", Me.bsRatio5, "Child", True))
        Me.txtChild5.Enabled = False
        Me.extBase.SetIntegerLength(Me.txtChild5, CType(0, Byte))
        Me.txtChild5.Location = New System.Drawing.Point(200, 150)
        Me.txtChild5.MaxLength = 5
        Me.txtChild5.Name = "txtChild5"
        Me.txtChild5.Size = New System.Drawing.Size(40, 20)
        Me.txtChild5.TabIndex = 85
        Me.txtChild5.TabStop = False
        Me.txtChild5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.extBase.SetValueType(Me.txtChild5, TALMEBEX.Infrastructure.Control.AcceptedType.Decimal)
        '
        'txtChildPct5
        '
        Me.extBase.SetCanBeNegative(Me.txtChildPct5, False)
        Me.txtChildPct5.DataBindings.Add(New TALMEBEX.Infrastructure.Control.WicBinding("Text", Me.bsRatio5, "ChildPercentage", True))
        Me.txtChildPct5.Enabled = False
        Me.extBase.SetIntegerLength(Me.txtChildPct5, CType(0, Byte))
        Me.txtChildPct5.Location = New System.Drawing.Point(242, 150)
        Me.txtChildPct5.MaxLength = 5
        Me.txtChildPct5.Name = "txtChildPct5"
        Me.txtChildPct5.Size = New System.Drawing.Size(26, 20)
        Me.txtChildPct5.TabIndex = 84
        Me.txtChildPct5.TabStop = False
        Me.txtChildPct5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.extBase.SetValueType(Me.txtChildPct5, TALMEBEX.Infrastructure.Control.AcceptedType.Decimal)
        '
        'txtInfantPct5
        '
        Me.extBase.SetCanBeNegative(Me.txtInfantPct5, False)
        Me.txtInfantPct5.DataBindings.Add(New TALMEBEX.Infrastructure.Control.WicBinding("Text", Me.bsRatio5, "InfantPercentage", True))
        Me.txtInfantPct5.Enabled = False
        Me.extBase.SetIntegerLength(Me.txtInfantPct5, CType(0, Byte))
        Me.txtInfantPct5.Location = New System.Drawing.Point(172, 150)
        Me.txtInfantPct5.MaxLength = 5
        Me.txtInfantPct5.Name = "txtInfantPct5"
        Me.txtInfantPct5.Size = New System.Drawing.Size(26, 20)
        Me.txtInfantPct5.TabIndex = 83
        Me.txtInfantPct5.TabStop = False
        Me.txtInfantPct5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.extBase.SetValueType(Me.txtInfantPct5, TALMEBEX.Infrastructure.Control.AcceptedType.Decimal)
        '
        'txtPregnant5
        '
        Me.extBase.SetCanBeNegative(Me.txtPregnant5, False)
        Me.txtPregnant5.DataBindings.Add(New TALMEBEX.Infrastructure.Control.WicBinding("Text", Me.bsRatio5, "Pregnant", True))
        Me.txtPregnant5.Enabled = False
        Me.extBase.SetIntegerLength(Me.txtPregnant5, CType(0, Byte))
        Me.txtPregnant5.Location = New System.Drawing.Point(270, 150)
        Me.txtPregnant5.MaxLength = 5
        Me.txtPregnant5.Name = "txtPregnant5"
        Me.txtPregnant5.Size = New System.Drawing.Size(40, 20)
        Me.txtPregnant5.TabIndex = 82
        Me.txtPregnant5.TabStop = False
        Me.txtPregnant5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.extBase.SetValueType(Me.txtPregnant5, TALMEBEX.Infrastructure.Control.AcceptedType.Decimal)
        '
        'txtInfant5
        '
        Me.extBase.SetCanBeNegative(Me.txtInfant5, False)
        Me.txtInfant5.DataBindings.Add(New TALMEBEX.Infrastructure.Control.WicBinding("Text", Me.bsRatio5, "Infants", True))
        Me.txtInfant5.Enabled = False
        Me.extBase.SetIntegerLength(Me.txtInfant5, CType(0, Byte))
        Me.txtInfant5.Location = New System.Drawing.Point(130, 150)
        Me.txtInfant5.MaxLength = 5
        Me.txtInfant5.Name = "txtInfant5"
        Me.txtInfant5.Size = New System.Drawing.Size(40, 20)
        Me.txtInfant5.TabIndex = 81
        Me.txtInfant5.TabStop = False
        Me.txtInfant5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.extBase.SetValueType(Me.txtInfant5, TALMEBEX.Infrastructure.Control.AcceptedType.Decimal)
        '
        'txtTotalVendors5
        '
        Me.txtTotalVendors5.AcceptsTab = True
        Me.extBase.SetCanBeNegative(Me.txtTotalVendors5, False)
        Me.txtTotalVendors5.DataBindings.Add(New TALMEBEX.Infrastructure.Control.WicBinding("Text", Me.bsRatio5, "TotalVendors", True))
        Me.txtTotalVendors5.Enabled = False
        Me.extBase.SetIntegerLength(Me.txtTotalVendors5, CType(0, Byte))
        Me.txtTotalVendors5.Location = New System.Drawing.Point(56, 150)
        Me.txtTotalVendors5.MaxLength = 3
        Me.txtTotalVendors5.Name = "txtTotalVendors5"
        Me.txtTotalVendors5.Size = New System.Drawing.Size(68, 20)
        Me.txtTotalVendors5.TabIndex = 80
        Me.txtTotalVendors5.TabStop = False
        Me.txtTotalVendors5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.extBase.SetValueType(Me.txtTotalVendors5, TALMEBEX.Infrastructure.Control.AcceptedType.Decimal)
        '
        'txtZipCode5
        '
        Me.txtZipCode5.AcceptsTab = True
        Me.extBase.SetCanBeNegative(Me.txtZipCode5, False)
        Me.txtZipCode5.DataBindings.Add(New TALMEBEX.Infrastructure.Control.WicBinding("Text", Me.bsZipCode, "ZipCode5", True))
        Me.extBase.SetIntegerLength(Me.txtZipCode5, CType(0, Byte))
        Me.txtZipCode5.Location = New System.Drawing.Point(7, 150)
        Me.txtZipCode5.MaxLength = 5
        Me.txtZipCode5.Name = "txtZipCode5"
        Me.txtZipCode5.Size = New System.Drawing.Size(40, 20)
        Me.txtZipCode5.TabIndex = 5
        Me.extBase.SetValueType(Me.txtZipCode5, TALMEBEX.Infrastructure.Control.AcceptedType.Int32)
        '
        'btnCalculate
        '
        Me.btnCalculate.Location = New System.Drawing.Point(200, 200)
        Me.btnCalculate.Name = "btnCalculate"
        Me.btnCalculate.Size = New System.Drawing.Size(75, 30)
        Me.btnCalculate.TabIndex = 6
        Me.btnCalculate.Text = "Calc&ulate"
        Me.btnCalculate.UseVisualStyleBackColor = True
        '
        'btnClear
        '
        Me.btnClear.Location = New System.Drawing.Point(305, 200)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(75, 30)
        Me.btnClear.TabIndex = 7
        Me.btnClear.Text = "C&lear"
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(260, 250)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(74, 23)
        Me.btnClose.TabIndex = 8
        Me.btnClose.Text = "&Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'hpHelp
        '
        Me.hpHelp.HelpNamespace = "TALMEBEX_Help.chm"
        '
        'VendorParticipantRatioPopUp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(604, 330)
        Me.Controls.Add(Me.txtVendorToPart5)
        Me.Controls.Add(Me.txtTotalParticipants5)
        Me.Controls.Add(Me.txtNonBreastFeedPct5)
        Me.Controls.Add(Me.txtNonBreastFeed5)
        Me.Controls.Add(Me.txtBreastFeedPct5)
        Me.Controls.Add(Me.txtBreastFeed5)
        Me.Controls.Add(Me.txtPregnantPct5)
        Me.Controls.Add(Me.txtChild5)
        Me.Controls.Add(Me.txtChildPct5)
        Me.Controls.Add(Me.txtInfantPct5)
        Me.Controls.Add(Me.txtPregnant5)
        Me.Controls.Add(Me.txtInfant5)
        Me.Controls.Add(Me.txtTotalVendors5)
        Me.Controls.Add(Me.txtZipCode5)
        Me.Controls.Add(Me.txtVendorToPart4)
        Me.Controls.Add(Me.txtTotalParticipants4)
        Me.Controls.Add(Me.txtNonBreastFeedPct4)
        Me.Controls.Add(Me.txtNonBreastFeed4)
        Me.Controls.Add(Me.txtBreastFeedPct4)
        Me.Controls.Add(Me.txtBreastFeed4)
        Me.Controls.Add(Me.txtPregnantPct4)
        Me.Controls.Add(Me.txtChild4)
        Me.Controls.Add(Me.txtChildPct4)
        Me.Controls.Add(Me.txtInfantPct4)
        Me.Controls.Add(Me.txtPregnant4)
        Me.Controls.Add(Me.txtInfant4)
        Me.Controls.Add(Me.txtTotalVendors4)
        Me.Controls.Add(Me.txtZipCode4)
        Me.Controls.Add(Me.txtVendorToPart3)
        Me.Controls.Add(Me.txtTotalParticipants3)
        Me.Controls.Add(Me.txtNonBreastFeedPct3)
        Me.Controls.Add(Me.txtNonBreastFeed3)
        Me.Controls.Add(Me.txtBreastFeedPct3)
        Me.Controls.Add(Me.txtBreastFeed3)
        Me.Controls.Add(Me.txtPregnantPct3)
        Me.Controls.Add(Me.txtChild3)
        Me.Controls.Add(Me.txtChildPct3)
        Me.Controls.Add(Me.txtInfantPct3)
        Me.Controls.Add(Me.txtPregnant3)
        Me.Controls.Add(Me.txtInfant3)
        Me.Controls.Add(Me.txtTotalVendors3)
        Me.Controls.Add(Me.txtZipCode3)
        Me.Controls.Add(Me.txtVendorToPart2)
        Me.Controls.Add(Me.txtTotalParticipants2)
        Me.Controls.Add(Me.txtNonBreastFeedPct2)
        Me.Controls.Add(Me.txtNonBreastFeed2)
        Me.Controls.Add(Me.txtBreastFeedPct2)
        Me.Controls.Add(Me.txtBreastFeed2)
        Me.Controls.Add(Me.txtPregnantPct2)
        Me.Controls.Add(Me.txtChild2)
        Me.Controls.Add(Me.txtChildPct2)
        Me.Controls.Add(Me.txtInfantPct2)
        Me.Controls.Add(Me.txtPregnant2)
        Me.Controls.Add(Me.txtInfant2)
        Me.Controls.Add(Me.txtTotalVendors2)
        Me.Controls.Add(Me.txtZipCode2)
        Me.Controls.Add(Me.txtVendorToPart1)
        Me.Controls.Add(Me.txtTotalParticipants1)
        Me.Controls.Add(Me.txtNonBreastFeedPct1)
        Me.Controls.Add(Me.txtNonBreastFeed1)
        Me.Controls.Add(Me.txtBreastFeedPct1)
        Me.Controls.Add(Me.txtBreastFeed1)
        Me.Controls.Add(Me.txtPregnantPct1)
        Me.Controls.Add(Me.txtChild1)
        Me.Controls.Add(Me.txtChildPct1)
        Me.Controls.Add(Me.txtInfantPct1)
        Me.Controls.Add(Me.txtPregnant1)
        Me.Controls.Add(Me.txtInfant1)
        Me.Controls.Add(Me.txtTotalVendors1)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnCalculate)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.txtZipCode1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.hpHelp.SetHelpKeyword(Me, "/Vendor_Management_Panels/Vendor_Participant_Ratio_Pop-Up_Window.htm")
        Me.hpHelp.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
        Me.Name = "VendorParticipantRatioPopUp"
        Me.hpHelp.SetShowHelp(Me, True)
        Me.Text = "Vendor/Participant Ratio"
        Me.Controls.SetChildIndex(Me.txtZipCode1, 0)
        Me.Controls.SetChildIndex(Me.btnClear, 0)
        Me.Controls.SetChildIndex(Me.btnCalculate, 0)
        Me.Controls.SetChildIndex(Me.btnClose, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.Label4, 0)
        Me.Controls.SetChildIndex(Me.Label5, 0)
        Me.Controls.SetChildIndex(Me.Label6, 0)
        Me.Controls.SetChildIndex(Me.Label7, 0)
        Me.Controls.SetChildIndex(Me.Label8, 0)
        Me.Controls.SetChildIndex(Me.Label9, 0)
        Me.Controls.SetChildIndex(Me.Label10, 0)
        Me.Controls.SetChildIndex(Me.Label11, 0)
        Me.Controls.SetChildIndex(Me.Label12, 0)
        Me.Controls.SetChildIndex(Me.Label13, 0)
        Me.Controls.SetChildIndex(Me.Label14, 0)
        Me.Controls.SetChildIndex(Me.txtTotalVendors1, 0)
        Me.Controls.SetChildIndex(Me.txtInfant1, 0)
        Me.Controls.SetChildIndex(Me.txtPregnant1, 0)
        Me.Controls.SetChildIndex(Me.txtInfantPct1, 0)
        Me.Controls.SetChildIndex(Me.txtChildPct1, 0)
        Me.Controls.SetChildIndex(Me.txtChild1, 0)
        Me.Controls.SetChildIndex(Me.txtPregnantPct1, 0)
        Me.Controls.SetChildIndex(Me.txtBreastFeed1, 0)
        Me.Controls.SetChildIndex(Me.txtBreastFeedPct1, 0)
        Me.Controls.SetChildIndex(Me.txtNonBreastFeed1, 0)
        Me.Controls.SetChildIndex(Me.txtNonBreastFeedPct1, 0)
        Me.Controls.SetChildIndex(Me.txtTotalParticipants1, 0)
        Me.Controls.SetChildIndex(Me.txtVendorToPart1, 0)
        Me.Controls.SetChildIndex(Me.txtZipCode2, 0)
        Me.Controls.SetChildIndex(Me.txtTotalVendors2, 0)
        Me.Controls.SetChildIndex(Me.txtInfant2, 0)
        Me.Controls.SetChildIndex(Me.txtPregnant2, 0)
        Me.Controls.SetChildIndex(Me.txtInfantPct2, 0)
        Me.Controls.SetChildIndex(Me.txtChildPct2, 0)
        Me.Controls.SetChildIndex(Me.txtChild2, 0)
        Me.Controls.SetChildIndex(Me.txtPregnantPct2, 0)
        Me.Controls.SetChildIndex(Me.txtBreastFeed2, 0)
        Me.Controls.SetChildIndex(Me.txtBreastFeedPct2, 0)
        Me.Controls.SetChildIndex(Me.txtNonBreastFeed2, 0)
        Me.Controls.SetChildIndex(Me.txtNonBreastFeedPct2, 0)
        Me.Controls.SetChildIndex(Me.txtTotalParticipants2, 0)
        Me.Controls.SetChildIndex(Me.txtVendorToPart2, 0)
        Me.Controls.SetChildIndex(Me.txtZipCode3, 0)
        Me.Controls.SetChildIndex(Me.txtTotalVendors3, 0)
        Me.Controls.SetChildIndex(Me.txtInfant3, 0)
        Me.Controls.SetChildIndex(Me.txtPregnant3, 0)
        Me.Controls.SetChildIndex(Me.txtInfantPct3, 0)
        Me.Controls.SetChildIndex(Me.txtChildPct3, 0)
        Me.Controls.SetChildIndex(Me.txtChild3, 0)
        Me.Controls.SetChildIndex(Me.txtPregnantPct3, 0)
        Me.Controls.SetChildIndex(Me.txtBreastFeed3, 0)
        Me.Controls.SetChildIndex(Me.txtBreastFeedPct3, 0)
        Me.Controls.SetChildIndex(Me.txtNonBreastFeed3, 0)
        Me.Controls.SetChildIndex(Me.txtNonBreastFeedPct3, 0)
        Me.Controls.SetChildIndex(Me.txtTotalParticipants3, 0)
        Me.Controls.SetChildIndex(Me.txtVendorToPart3, 0)
        Me.Controls.SetChildIndex(Me.txtZipCode4, 0)
        Me.Controls.SetChildIndex(Me.txtTotalVendors4, 0)
        Me.Controls.SetChildIndex(Me.txtInfant4, 0)
        Me.Controls.SetChildIndex(Me.txtPregnant4, 0)
        Me.Controls.SetChildIndex(Me.txtInfantPct4, 0)
        Me.Controls.SetChildIndex(Me.txtChildPct4, 0)
        Me.Controls.SetChildIndex(Me.txtChild4, 0)
        Me.Controls.SetChildIndex(Me.txtPregnantPct4, 0)
        Me.Controls.SetChildIndex(Me.txtBreastFeed4, 0)
        Me.Controls.SetChildIndex(Me.txtBreastFeedPct4, 0)
        Me.Controls.SetChildIndex(Me.txtNonBreastFeed4, 0)
        Me.Controls.SetChildIndex(Me.txtNonBreastFeedPct4, 0)
        Me.Controls.SetChildIndex(Me.txtTotalParticipants4, 0)
        Me.Controls.SetChildIndex(Me.txtVendorToPart4, 0)
        Me.Controls.SetChildIndex(Me.txtZipCode5, 0)
        Me.Controls.SetChildIndex(Me.txtTotalVendors5, 0)
        Me.Controls.SetChildIndex(Me.txtInfant5, 0)
        Me.Controls.SetChildIndex(Me.txtPregnant5, 0)
        Me.Controls.SetChildIndex(Me.txtInfantPct5, 0)
        Me.Controls.SetChildIndex(Me.txtChildPct5, 0)
        Me.Controls.SetChildIndex(Me.txtChild5, 0)
        Me.Controls.SetChildIndex(Me.txtPregnantPct5, 0)
        Me.Controls.SetChildIndex(Me.txtBreastFeed5, 0)
        Me.Controls.SetChildIndex(Me.txtBreastFeedPct5, 0)
        Me.Controls.SetChildIndex(Me.txtNonBreastFeed5, 0)
        Me.Controls.SetChildIndex(Me.txtNonBreastFeedPct5, 0)
        Me.Controls.SetChildIndex(Me.txtTotalParticipants5, 0)
        Me.Controls.SetChildIndex(Me.txtVendorToPart5, 0)
        Me.Controls.SetChildIndex(Me.lblModifiedDate, 0)
        Me.Controls.SetChildIndex(Me.lblModifiedUser, 0)
        CType(Me.bsZipCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsRatio1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsRatio2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsRatio3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsRatio4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsRatio5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents extBase As TALMEBEX.Infrastructure.Control.WICExtender
    Friend WithEvents btnCalculate As System.Windows.Forms.Button
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents txtZipCode1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtTotalVendors1 As System.Windows.Forms.TextBox
    Friend WithEvents txtInfant1 As System.Windows.Forms.TextBox
    Friend WithEvents txtPregnant1 As System.Windows.Forms.TextBox
    Friend WithEvents txtInfantPct1 As System.Windows.Forms.TextBox
    Friend WithEvents txtChildPct1 As System.Windows.Forms.TextBox
    Friend WithEvents txtChild1 As System.Windows.Forms.TextBox
    Friend WithEvents txtPregnantPct1 As System.Windows.Forms.TextBox
    Friend WithEvents txtBreastFeed1 As System.Windows.Forms.TextBox
    Friend WithEvents txtBreastFeedPct1 As System.Windows.Forms.TextBox
    Friend WithEvents txtNonBreastFeed1 As System.Windows.Forms.TextBox
    Friend WithEvents txtNonBreastFeedPct1 As System.Windows.Forms.TextBox
    Friend WithEvents txtTotalParticipants1 As System.Windows.Forms.TextBox
    Friend WithEvents txtVendorToPart1 As System.Windows.Forms.TextBox
    Friend WithEvents txtVendorToPart2 As System.Windows.Forms.TextBox
    Friend WithEvents txtTotalParticipants2 As System.Windows.Forms.TextBox
    Friend WithEvents txtNonBreastFeedPct2 As System.Windows.Forms.TextBox
    Friend WithEvents txtNonBreastFeed2 As System.Windows.Forms.TextBox
    Friend WithEvents txtBreastFeedPct2 As System.Windows.Forms.TextBox
    Friend WithEvents txtBreastFeed2 As System.Windows.Forms.TextBox
    Friend WithEvents txtPregnantPct2 As System.Windows.Forms.TextBox
    Friend WithEvents txtChild2 As System.Windows.Forms.TextBox
    Friend WithEvents txtChildPct2 As System.Windows.Forms.TextBox
    Friend WithEvents txtInfantPct2 As System.Windows.Forms.TextBox
    Friend WithEvents txtPregnant2 As System.Windows.Forms.TextBox
    Friend WithEvents txtInfant2 As System.Windows.Forms.TextBox
    Friend WithEvents txtTotalVendors2 As System.Windows.Forms.TextBox
    Friend WithEvents txtZipCode2 As System.Windows.Forms.TextBox
    Friend WithEvents txtVendorToPart3 As System.Windows.Forms.TextBox
    Friend WithEvents txtTotalParticipants3 As System.Windows.Forms.TextBox
    Friend WithEvents txtNonBreastFeedPct3 As System.Windows.Forms.TextBox
    Friend WithEvents txtNonBreastFeed3 As System.Windows.Forms.TextBox
    Friend WithEvents txtBreastFeedPct3 As System.Windows.Forms.TextBox
    Friend WithEvents txtBreastFeed3 As System.Windows.Forms.TextBox
    Friend WithEvents txtPregnantPct3 As System.Windows.Forms.TextBox
    Friend WithEvents txtChild3 As System.Windows.Forms.TextBox
    Friend WithEvents txtChildPct3 As System.Windows.Forms.TextBox
    Friend WithEvents txtInfantPct3 As System.Windows.Forms.TextBox
    Friend WithEvents txtPregnant3 As System.Windows.Forms.TextBox
    Friend WithEvents txtInfant3 As System.Windows.Forms.TextBox
    Friend WithEvents txtTotalVendors3 As System.Windows.Forms.TextBox
    Friend WithEvents txtZipCode3 As System.Windows.Forms.TextBox
    Friend WithEvents txtVendorToPart4 As System.Windows.Forms.TextBox
    Friend WithEvents txtTotalParticipants4 As System.Windows.Forms.TextBox
    Friend WithEvents txtNonBreastFeedPct4 As System.Windows.Forms.TextBox
    Friend WithEvents txtNonBreastFeed4 As System.Windows.Forms.TextBox
    Friend WithEvents txtBreastFeedPct4 As System.Windows.Forms.TextBox
    Friend WithEvents txtBreastFeed4 As System.Windows.Forms.TextBox
    Friend WithEvents txtPregnantPct4 As System.Windows.Forms.TextBox
    Friend WithEvents txtChild4 As System.Windows.Forms.TextBox
    Friend WithEvents txtChildPct4 As System.Windows.Forms.TextBox
    Friend WithEvents txtInfantPct4 As System.Windows.Forms.TextBox
    Friend WithEvents txtPregnant4 As System.Windows.Forms.TextBox
    Friend WithEvents txtInfant4 As System.Windows.Forms.TextBox
    Friend WithEvents txtTotalVendors4 As System.Windows.Forms.TextBox
    Friend WithEvents txtZipCode4 As System.Windows.Forms.TextBox
    Friend WithEvents txtVendorToPart5 As System.Windows.Forms.TextBox
    Friend WithEvents txtTotalParticipants5 As System.Windows.Forms.TextBox
    Friend WithEvents txtNonBreastFeedPct5 As System.Windows.Forms.TextBox
    Friend WithEvents txtNonBreastFeed5 As System.Windows.Forms.TextBox
    Friend WithEvents txtBreastFeedPct5 As System.Windows.Forms.TextBox
    Friend WithEvents txtBreastFeed5 As System.Windows.Forms.TextBox
    Friend WithEvents txtPregnantPct5 As System.Windows.Forms.TextBox
    Friend WithEvents txtChild5 As System.Windows.Forms.TextBox
    Friend WithEvents txtChildPct5 As System.Windows.Forms.TextBox
    Friend WithEvents txtInfantPct5 As System.Windows.Forms.TextBox
    Friend WithEvents txtPregnant5 As System.Windows.Forms.TextBox
    Friend WithEvents txtInfant5 As System.Windows.Forms.TextBox
    Friend WithEvents txtTotalVendors5 As System.Windows.Forms.TextBox
    Friend WithEvents txtZipCode5 As System.Windows.Forms.TextBox
    Friend WithEvents bsZipCode As System.Windows.Forms.BindingSource
    Friend WithEvents bsRatio1 As System.Windows.Forms.BindingSource
    Friend WithEvents bsRatio2 As System.Windows.Forms.BindingSource
    Friend WithEvents bsRatio3 As System.Windows.Forms.BindingSource
    Friend WithEvents bsRatio4 As System.Windows.Forms.BindingSource
    Friend WithEvents bsRatio5 As System.Windows.Forms.BindingSource
    Friend WithEvents hpHelp As System.Windows.Forms.HelpProvider

End Class
