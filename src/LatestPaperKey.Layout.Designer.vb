Imports System.ComponentModel
Partial Class LatestPaperKey
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim VSVhvLabel As System.Windows.Forms.Label
        Dim CDvbveLabel As System.Windows.Forms.Label
        Dim BAIffLabel As System.Windows.Forms.Label
        Dim IdhptepgLabel As System.Windows.Forms.Label
        Dim WtgomgwgLabel As System.Windows.Forms.Label
        Dim Efo5153gfLabel As System.Windows.Forms.Label
        Dim GebwjwLabel As System.Windows.Forms.Label
        Dim WvmgteLabel As System.Windows.Forms.Label
        Dim PasswordLabel As System.Windows.Forms.Label
        Dim UserNameLabel As System.Windows.Forms.Label
        Dim EgwgigLabel As System.Windows.Forms.Label
        Dim Vwh18tgLabel As System.Windows.Forms.Label
        Dim BwnpwnLabel As System.Windows.Forms.Label
        Dim Bwbt165dLabel As System.Windows.Forms.Label
        Dim GogwiLabel As System.Windows.Forms.Label
        Dim Vadvog36eLabel As System.Windows.Forms.Label
        Dim ProductNameLabel As System.Windows.Forms.Label
        Dim JdhbdfjgdLabel As System.Windows.Forms.Label
        Dim DCTsdwgiLabel As System.Windows.Forms.Label
        Dim FefvcvLabel As System.Windows.Forms.Label
        Dim EgvfdLabel As System.Windows.Forms.Label
        Dim TbevfdLabel As System.Windows.Forms.Label
        Dim EgfvdsLabel As System.Windows.Forms.Label
        Dim BgehbcLabel As System.Windows.Forms.Label
        Dim TjhhjffbfdbLabel As System.Windows.Forms.Label
        Dim VCVDsLabel As System.Windows.Forms.Label
        Dim VfvevgeLabel As System.Windows.Forms.Label
        Dim ThbfdvLabel As System.Windows.Forms.Label
        Dim NetwbLabel As System.Windows.Forms.Label
        Dim BwtLabel As System.Windows.Forms.Label
        Dim BwntnLabel As System.Windows.Forms.Label
        Dim FFDfLabel As System.Windows.Forms.Label
        Dim FftiLabel As System.Windows.Forms.Label
        Dim HnowithLabel As System.Windows.Forms.Label
        Dim FghshLabel As System.Windows.Forms.Label
        Dim BfvbdjLabel As System.Windows.Forms.Label
        Dim DsdjvbLabel As System.Windows.Forms.Label
        Dim EkgbjebLabel As System.Windows.Forms.Label
        Dim BdjvdsLabel As System.Windows.Forms.Label
        Dim BevveLabel As System.Windows.Forms.Label
        Dim RemarksLabel As System.Windows.Forms.Label
        Dim Option3Label As System.Windows.Forms.Label
        Dim Option2Label As System.Windows.Forms.Label
        Dim Option1Label As System.Windows.Forms.Label
        Dim SemiOption4Label As System.Windows.Forms.Label
        Dim SemiOption3Label As System.Windows.Forms.Label
        Dim SemiOption2Label As System.Windows.Forms.Label
        Dim SemiOption1Label As System.Windows.Forms.Label
        Dim QnPart2Label As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LatestPaperKey))
        Me.BOCDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CVSVKDataSet = New OnlineGPATSoft.CVSVKDataSet()
        Me.AWTGG25nkvbfBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BwowtBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FvhjbfhBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AWTGG25nkvbfTableAdapter = New OnlineGPATSoft.CVSVKDataSetTableAdapters.AWTGG25nkvbfTableAdapter()
        Me.TableAdapterManager = New OnlineGPATSoft.CVSVKDataSetTableAdapters.TableAdapterManager()
        Me.BwowtTableAdapter = New OnlineGPATSoft.CVSVKDataSetTableAdapters.bwowtTableAdapter()
        Me.FvhjbfhTableAdapter = New OnlineGPATSoft.CVSVKDataSetTableAdapters.fvhjbfhTableAdapter()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.Dkeif648ermTextBox = New System.Windows.Forms.TextBox()
        Me.ComboBox13 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.ComboBox9 = New System.Windows.Forms.ComboBox()
        Me.VCFSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ComboBox8 = New System.Windows.Forms.ComboBox()
        Me.ComboBox6 = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.BOCDTableAdapter = New OnlineGPATSoft.CVSVKDataSetTableAdapters.BOCDTableAdapter()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lblQnNo = New System.Windows.Forms.Label()
        Me.EgvfdTextBox = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.pbxFig = New System.Windows.Forms.PictureBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.pbxS = New System.Windows.Forms.PictureBox()
        Me.pbxR = New System.Windows.Forms.PictureBox()
        Me.pbxQ = New System.Windows.Forms.PictureBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.txtNegative = New System.Windows.Forms.TextBox()
        Me.txtPositive = New System.Windows.Forms.TextBox()
        Me.lbltimer = New System.Windows.Forms.Label()
        Me.lblTime = New System.Windows.Forms.Label()
        Me.RemarksTextBox = New System.Windows.Forms.TextBox()
        Me.QnPart2TextBox = New System.Windows.Forms.TextBox()
        Me.QnPart1TextBox = New System.Windows.Forms.TextBox()
        Me.Option3TextBox = New System.Windows.Forms.TextBox()
        Me.Option4TextBox = New System.Windows.Forms.TextBox()
        Me.Option2TextBox = New System.Windows.Forms.TextBox()
        Me.Option1TextBox = New System.Windows.Forms.TextBox()
        Me.SemiOption4TextBox = New System.Windows.Forms.TextBox()
        Me.SemiOption3TextBox = New System.Windows.Forms.TextBox()
        Me.SemiOption2TextBox = New System.Windows.Forms.TextBox()
        Me.SemiOption1TextBox = New System.Windows.Forms.TextBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.ComboPrevPict = New System.Windows.Forms.ComboBox()
        Me.ComboNextPic = New System.Windows.Forms.ComboBox()
        Me.pbxP = New System.Windows.Forms.PictureBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.ComboBox10 = New System.Windows.Forms.ComboBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.ComboBox7 = New System.Windows.Forms.ComboBox()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.Cnelfcveo516dTextBox = New System.Windows.Forms.TextBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.VndoveTextBox = New System.Windows.Forms.TextBox()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.VSVhvTextBox = New System.Windows.Forms.TextBox()
        Me.CDvbveTextBox = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.BAIffTextBox = New System.Windows.Forms.TextBox()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.IdhptepgTextBox = New System.Windows.Forms.TextBox()
        Me.WtgomgwgTextBox = New System.Windows.Forms.TextBox()
        Me.Efo5153gfTextBox = New System.Windows.Forms.TextBox()
        Me.GebwjwTextBox = New System.Windows.Forms.TextBox()
        Me.WvmgteTextBox = New System.Windows.Forms.TextBox()
        Me.PasswordTextBox = New System.Windows.Forms.TextBox()
        Me.UserNameTextBox = New System.Windows.Forms.TextBox()
        Me.EgwgigTextBox = New System.Windows.Forms.TextBox()
        Me.ExplanationTextBox = New System.Windows.Forms.TextBox()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.BwnpwnTextBox = New System.Windows.Forms.TextBox()
        Me.Vwh18tgTextBox = New System.Windows.Forms.TextBox()
        Me.Bwbt165dTextBox = New System.Windows.Forms.TextBox()
        Me.GogwiTextBox = New System.Windows.Forms.TextBox()
        Me.Vadvog36eTextBox = New System.Windows.Forms.TextBox()
        Me.ProductNameTextBox = New System.Windows.Forms.TextBox()
        Me.JdhbdfjgdTextBox = New System.Windows.Forms.TextBox()
        Me.DCTsdwgiTextBox = New System.Windows.Forms.TextBox()
        Me.FefvcvTextBox = New System.Windows.Forms.TextBox()
        Me.TbevfdTextBox = New System.Windows.Forms.TextBox()
        Me.EgfvdsTextBox = New System.Windows.Forms.TextBox()
        Me.BgehbcTextBox = New System.Windows.Forms.TextBox()
        Me.TjhhjffbfdbTextBox = New System.Windows.Forms.TextBox()
        Me.VCVDsTextBox = New System.Windows.Forms.TextBox()
        Me.VfvevgeTextBox = New System.Windows.Forms.TextBox()
        Me.ThbfdvTextBox = New System.Windows.Forms.TextBox()
        Me.NetwbTextBox = New System.Windows.Forms.TextBox()
        Me.BwtPictureBox = New System.Windows.Forms.PictureBox()
        Me.BwntnPictureBox = New System.Windows.Forms.PictureBox()
        Me.FFDfTextBox = New System.Windows.Forms.TextBox()
        Me.FftiTextBox = New System.Windows.Forms.TextBox()
        Me.HnowithTextBox = New System.Windows.Forms.TextBox()
        Me.FghshTextBox = New System.Windows.Forms.TextBox()
        Me.BfvbdjTextBox = New System.Windows.Forms.TextBox()
        Me.DsdjvbTextBox = New System.Windows.Forms.TextBox()
        Me.EkgbjebTextBox = New System.Windows.Forms.TextBox()
        Me.BdjvdsPictureBox = New System.Windows.Forms.PictureBox()
        Me.BevvePictureBox = New System.Windows.Forms.PictureBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.lblAnsStatus = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.VCFSTableAdapter = New OnlineGPATSoft.CVSVKDataSetTableAdapters.VCFSTableAdapter()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        VSVhvLabel = New System.Windows.Forms.Label()
        CDvbveLabel = New System.Windows.Forms.Label()
        BAIffLabel = New System.Windows.Forms.Label()
        IdhptepgLabel = New System.Windows.Forms.Label()
        WtgomgwgLabel = New System.Windows.Forms.Label()
        Efo5153gfLabel = New System.Windows.Forms.Label()
        GebwjwLabel = New System.Windows.Forms.Label()
        WvmgteLabel = New System.Windows.Forms.Label()
        PasswordLabel = New System.Windows.Forms.Label()
        UserNameLabel = New System.Windows.Forms.Label()
        EgwgigLabel = New System.Windows.Forms.Label()
        Vwh18tgLabel = New System.Windows.Forms.Label()
        BwnpwnLabel = New System.Windows.Forms.Label()
        Bwbt165dLabel = New System.Windows.Forms.Label()
        GogwiLabel = New System.Windows.Forms.Label()
        Vadvog36eLabel = New System.Windows.Forms.Label()
        ProductNameLabel = New System.Windows.Forms.Label()
        JdhbdfjgdLabel = New System.Windows.Forms.Label()
        DCTsdwgiLabel = New System.Windows.Forms.Label()
        FefvcvLabel = New System.Windows.Forms.Label()
        EgvfdLabel = New System.Windows.Forms.Label()
        TbevfdLabel = New System.Windows.Forms.Label()
        EgfvdsLabel = New System.Windows.Forms.Label()
        BgehbcLabel = New System.Windows.Forms.Label()
        TjhhjffbfdbLabel = New System.Windows.Forms.Label()
        VCVDsLabel = New System.Windows.Forms.Label()
        VfvevgeLabel = New System.Windows.Forms.Label()
        ThbfdvLabel = New System.Windows.Forms.Label()
        NetwbLabel = New System.Windows.Forms.Label()
        BwtLabel = New System.Windows.Forms.Label()
        BwntnLabel = New System.Windows.Forms.Label()
        FFDfLabel = New System.Windows.Forms.Label()
        FftiLabel = New System.Windows.Forms.Label()
        HnowithLabel = New System.Windows.Forms.Label()
        FghshLabel = New System.Windows.Forms.Label()
        BfvbdjLabel = New System.Windows.Forms.Label()
        DsdjvbLabel = New System.Windows.Forms.Label()
        EkgbjebLabel = New System.Windows.Forms.Label()
        BdjvdsLabel = New System.Windows.Forms.Label()
        BevveLabel = New System.Windows.Forms.Label()
        RemarksLabel = New System.Windows.Forms.Label()
        Option3Label = New System.Windows.Forms.Label()
        Option2Label = New System.Windows.Forms.Label()
        Option1Label = New System.Windows.Forms.Label()
        SemiOption4Label = New System.Windows.Forms.Label()
        SemiOption3Label = New System.Windows.Forms.Label()
        SemiOption2Label = New System.Windows.Forms.Label()
        SemiOption1Label = New System.Windows.Forms.Label()
        QnPart2Label = New System.Windows.Forms.Label()
        CType(Me.BOCDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CVSVKDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AWTGG25nkvbfBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BwowtBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FvhjbfhBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel11.SuspendLayout()
        Me.Panel17.SuspendLayout()
        CType(Me.VCFSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel16.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.pbxFig, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.pbxS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxQ, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox9.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel8.SuspendLayout()
        CType(Me.BwtPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BwntnPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BdjvdsPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BevvePictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel12.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'VSVhvLabel
        '
        VSVhvLabel.AutoSize = True
        VSVhvLabel.Location = New System.Drawing.Point(213, 65)
        VSVhvLabel.Name = "VSVhvLabel"
        VSVhvLabel.Size = New System.Drawing.Size(43, 13)
        VSVhvLabel.TabIndex = 83
        VSVhvLabel.Text = "VSVhv:"
        '
        'CDvbveLabel
        '
        CDvbveLabel.AutoSize = True
        CDvbveLabel.Location = New System.Drawing.Point(200, 26)
        CDvbveLabel.Name = "CDvbveLabel"
        CDvbveLabel.Size = New System.Drawing.Size(49, 13)
        CDvbveLabel.TabIndex = 82
        CDvbveLabel.Text = "CDvbve:"
        '
        'BAIffLabel
        '
        BAIffLabel.AutoSize = True
        BAIffLabel.Location = New System.Drawing.Point(58, 45)
        BAIffLabel.Name = "BAIffLabel"
        BAIffLabel.Size = New System.Drawing.Size(33, 13)
        BAIffLabel.TabIndex = 76
        BAIffLabel.Text = "BAIff:"
        '
        'IdhptepgLabel
        '
        IdhptepgLabel.AutoSize = True
        IdhptepgLabel.Location = New System.Drawing.Point(30, 26)
        IdhptepgLabel.Name = "IdhptepgLabel"
        IdhptepgLabel.Size = New System.Drawing.Size(51, 13)
        IdhptepgLabel.TabIndex = 0
        IdhptepgLabel.Text = "idhptepg:"
        '
        'WtgomgwgLabel
        '
        WtgomgwgLabel.AutoSize = True
        WtgomgwgLabel.Location = New System.Drawing.Point(30, 52)
        WtgomgwgLabel.Name = "WtgomgwgLabel"
        WtgomgwgLabel.Size = New System.Drawing.Size(61, 13)
        WtgomgwgLabel.TabIndex = 2
        WtgomgwgLabel.Text = "wtgomgwg:"
        '
        'Efo5153gfLabel
        '
        Efo5153gfLabel.AutoSize = True
        Efo5153gfLabel.Location = New System.Drawing.Point(30, 78)
        Efo5153gfLabel.Name = "Efo5153gfLabel"
        Efo5153gfLabel.Size = New System.Drawing.Size(58, 13)
        Efo5153gfLabel.TabIndex = 4
        Efo5153gfLabel.Text = "efo5153gf:"
        '
        'GebwjwLabel
        '
        GebwjwLabel.AutoSize = True
        GebwjwLabel.Location = New System.Drawing.Point(30, 104)
        GebwjwLabel.Name = "GebwjwLabel"
        GebwjwLabel.Size = New System.Drawing.Size(46, 13)
        GebwjwLabel.TabIndex = 6
        GebwjwLabel.Text = "gebwjw:"
        '
        'WvmgteLabel
        '
        WvmgteLabel.AutoSize = True
        WvmgteLabel.Location = New System.Drawing.Point(30, 130)
        WvmgteLabel.Name = "WvmgteLabel"
        WvmgteLabel.Size = New System.Drawing.Size(47, 13)
        WvmgteLabel.TabIndex = 8
        WvmgteLabel.Text = "wvmgte:"
        '
        'PasswordLabel
        '
        PasswordLabel.AutoSize = True
        PasswordLabel.Location = New System.Drawing.Point(30, 156)
        PasswordLabel.Name = "PasswordLabel"
        PasswordLabel.Size = New System.Drawing.Size(56, 13)
        PasswordLabel.TabIndex = 10
        PasswordLabel.Text = "Password:"
        '
        'UserNameLabel
        '
        UserNameLabel.AutoSize = True
        UserNameLabel.Location = New System.Drawing.Point(30, 182)
        UserNameLabel.Name = "UserNameLabel"
        UserNameLabel.Size = New System.Drawing.Size(61, 13)
        UserNameLabel.TabIndex = 12
        UserNameLabel.Text = "user Name:"
        '
        'EgwgigLabel
        '
        EgwgigLabel.AutoSize = True
        EgwgigLabel.Location = New System.Drawing.Point(30, 208)
        EgwgigLabel.Name = "EgwgigLabel"
        EgwgigLabel.Size = New System.Drawing.Size(44, 13)
        EgwgigLabel.TabIndex = 14
        EgwgigLabel.Text = "egwgig:"
        '
        'Vwh18tgLabel
        '
        Vwh18tgLabel.AutoSize = True
        Vwh18tgLabel.Location = New System.Drawing.Point(13, 16)
        Vwh18tgLabel.Name = "Vwh18tgLabel"
        Vwh18tgLabel.Size = New System.Drawing.Size(51, 13)
        Vwh18tgLabel.TabIndex = 0
        Vwh18tgLabel.Text = "vwh18tg:"
        '
        'BwnpwnLabel
        '
        BwnpwnLabel.AutoSize = True
        BwnpwnLabel.Location = New System.Drawing.Point(13, 42)
        BwnpwnLabel.Name = "BwnpwnLabel"
        BwnpwnLabel.Size = New System.Drawing.Size(50, 13)
        BwnpwnLabel.TabIndex = 2
        BwnpwnLabel.Text = "bwnpwn:"
        '
        'Bwbt165dLabel
        '
        Bwbt165dLabel.AutoSize = True
        Bwbt165dLabel.Location = New System.Drawing.Point(13, 68)
        Bwbt165dLabel.Name = "Bwbt165dLabel"
        Bwbt165dLabel.Size = New System.Drawing.Size(57, 13)
        Bwbt165dLabel.TabIndex = 4
        Bwbt165dLabel.Text = "bwbt165d:"
        '
        'GogwiLabel
        '
        GogwiLabel.AutoSize = True
        GogwiLabel.Location = New System.Drawing.Point(13, 94)
        GogwiLabel.Name = "GogwiLabel"
        GogwiLabel.Size = New System.Drawing.Size(38, 13)
        GogwiLabel.TabIndex = 6
        GogwiLabel.Text = "gogwi:"
        '
        'Vadvog36eLabel
        '
        Vadvog36eLabel.AutoSize = True
        Vadvog36eLabel.Location = New System.Drawing.Point(13, 120)
        Vadvog36eLabel.Name = "Vadvog36eLabel"
        Vadvog36eLabel.Size = New System.Drawing.Size(64, 13)
        Vadvog36eLabel.TabIndex = 8
        Vadvog36eLabel.Text = "vadvog36e:"
        '
        'ProductNameLabel
        '
        ProductNameLabel.AutoSize = True
        ProductNameLabel.Location = New System.Drawing.Point(13, 146)
        ProductNameLabel.Name = "ProductNameLabel"
        ProductNameLabel.Size = New System.Drawing.Size(78, 13)
        ProductNameLabel.TabIndex = 10
        ProductNameLabel.Text = "Product Name:"
        '
        'JdhbdfjgdLabel
        '
        JdhbdfjgdLabel.AutoSize = True
        JdhbdfjgdLabel.Location = New System.Drawing.Point(13, 172)
        JdhbdfjgdLabel.Name = "JdhbdfjgdLabel"
        JdhbdfjgdLabel.Size = New System.Drawing.Size(53, 13)
        JdhbdfjgdLabel.TabIndex = 12
        JdhbdfjgdLabel.Text = "jdhbdfjgd:"
        '
        'DCTsdwgiLabel
        '
        DCTsdwgiLabel.AutoSize = True
        DCTsdwgiLabel.Location = New System.Drawing.Point(13, 198)
        DCTsdwgiLabel.Name = "DCTsdwgiLabel"
        DCTsdwgiLabel.Size = New System.Drawing.Size(59, 13)
        DCTsdwgiLabel.TabIndex = 14
        DCTsdwgiLabel.Text = "DCTsdwgi:"
        '
        'FefvcvLabel
        '
        FefvcvLabel.AutoSize = True
        FefvcvLabel.Location = New System.Drawing.Point(13, 224)
        FefvcvLabel.Name = "FefvcvLabel"
        FefvcvLabel.Size = New System.Drawing.Size(40, 13)
        FefvcvLabel.TabIndex = 16
        FefvcvLabel.Text = "fefvcv:"
        '
        'EgvfdLabel
        '
        EgvfdLabel.AutoSize = True
        EgvfdLabel.Location = New System.Drawing.Point(13, 250)
        EgvfdLabel.Name = "EgvfdLabel"
        EgvfdLabel.Size = New System.Drawing.Size(37, 13)
        EgvfdLabel.TabIndex = 18
        EgvfdLabel.Text = "egvfd:"
        '
        'TbevfdLabel
        '
        TbevfdLabel.AutoSize = True
        TbevfdLabel.Location = New System.Drawing.Point(13, 276)
        TbevfdLabel.Name = "TbevfdLabel"
        TbevfdLabel.Size = New System.Drawing.Size(40, 13)
        TbevfdLabel.TabIndex = 20
        TbevfdLabel.Text = "tbevfd:"
        '
        'EgfvdsLabel
        '
        EgfvdsLabel.AutoSize = True
        EgfvdsLabel.Location = New System.Drawing.Point(13, 302)
        EgfvdsLabel.Name = "EgfvdsLabel"
        EgfvdsLabel.Size = New System.Drawing.Size(42, 13)
        EgfvdsLabel.TabIndex = 22
        EgfvdsLabel.Text = "egfvds:"
        '
        'BgehbcLabel
        '
        BgehbcLabel.AutoSize = True
        BgehbcLabel.Location = New System.Drawing.Point(13, 328)
        BgehbcLabel.Name = "BgehbcLabel"
        BgehbcLabel.Size = New System.Drawing.Size(46, 13)
        BgehbcLabel.TabIndex = 24
        BgehbcLabel.Text = "bgehbc:"
        '
        'TjhhjffbfdbLabel
        '
        TjhhjffbfdbLabel.AutoSize = True
        TjhhjffbfdbLabel.Location = New System.Drawing.Point(13, 354)
        TjhhjffbfdbLabel.Name = "TjhhjffbfdbLabel"
        TjhhjffbfdbLabel.Size = New System.Drawing.Size(56, 13)
        TjhhjffbfdbLabel.TabIndex = 26
        TjhhjffbfdbLabel.Text = "tjhhjffbfdb:"
        '
        'VCVDsLabel
        '
        VCVDsLabel.AutoSize = True
        VCVDsLabel.Location = New System.Drawing.Point(13, 380)
        VCVDsLabel.Name = "VCVDsLabel"
        VCVDsLabel.Size = New System.Drawing.Size(44, 13)
        VCVDsLabel.TabIndex = 28
        VCVDsLabel.Text = "VCVDs:"
        '
        'VfvevgeLabel
        '
        VfvevgeLabel.AutoSize = True
        VfvevgeLabel.Location = New System.Drawing.Point(13, 406)
        VfvevgeLabel.Name = "VfvevgeLabel"
        VfvevgeLabel.Size = New System.Drawing.Size(49, 13)
        VfvevgeLabel.TabIndex = 30
        VfvevgeLabel.Text = "vfvevge:"
        '
        'ThbfdvLabel
        '
        ThbfdvLabel.AutoSize = True
        ThbfdvLabel.Location = New System.Drawing.Point(13, 432)
        ThbfdvLabel.Name = "ThbfdvLabel"
        ThbfdvLabel.Size = New System.Drawing.Size(40, 13)
        ThbfdvLabel.TabIndex = 32
        ThbfdvLabel.Text = "thbfdv:"
        '
        'NetwbLabel
        '
        NetwbLabel.AutoSize = True
        NetwbLabel.Location = New System.Drawing.Point(13, 458)
        NetwbLabel.Name = "NetwbLabel"
        NetwbLabel.Size = New System.Drawing.Size(39, 13)
        NetwbLabel.TabIndex = 34
        NetwbLabel.Text = "netwb:"
        '
        'BwtLabel
        '
        BwtLabel.AutoSize = True
        BwtLabel.Location = New System.Drawing.Point(13, 481)
        BwtLabel.Name = "BwtLabel"
        BwtLabel.Size = New System.Drawing.Size(27, 13)
        BwtLabel.TabIndex = 36
        BwtLabel.Text = "bwt:"
        '
        'BwntnLabel
        '
        BwntnLabel.AutoSize = True
        BwntnLabel.Location = New System.Drawing.Point(13, 537)
        BwntnLabel.Name = "BwntnLabel"
        BwntnLabel.Size = New System.Drawing.Size(39, 13)
        BwntnLabel.TabIndex = 38
        BwntnLabel.Text = "bwntn:"
        '
        'FFDfLabel
        '
        FFDfLabel.AutoSize = True
        FFDfLabel.Location = New System.Drawing.Point(13, 596)
        FFDfLabel.Name = "FFDfLabel"
        FFDfLabel.Size = New System.Drawing.Size(33, 13)
        FFDfLabel.TabIndex = 40
        FFDfLabel.Text = "FFDf:"
        '
        'FftiLabel
        '
        FftiLabel.AutoSize = True
        FftiLabel.Location = New System.Drawing.Point(13, 622)
        FftiLabel.Name = "FftiLabel"
        FftiLabel.Size = New System.Drawing.Size(21, 13)
        FftiLabel.TabIndex = 42
        FftiLabel.Text = "ffti:"
        '
        'HnowithLabel
        '
        HnowithLabel.AutoSize = True
        HnowithLabel.Location = New System.Drawing.Point(13, 648)
        HnowithLabel.Name = "HnowithLabel"
        HnowithLabel.Size = New System.Drawing.Size(47, 13)
        HnowithLabel.TabIndex = 44
        HnowithLabel.Text = "hnowith:"
        '
        'FghshLabel
        '
        FghshLabel.AutoSize = True
        FghshLabel.Location = New System.Drawing.Point(13, 674)
        FghshLabel.Name = "FghshLabel"
        FghshLabel.Size = New System.Drawing.Size(36, 13)
        FghshLabel.TabIndex = 46
        FghshLabel.Text = "fghsh:"
        '
        'BfvbdjLabel
        '
        BfvbdjLabel.AutoSize = True
        BfvbdjLabel.Location = New System.Drawing.Point(13, 700)
        BfvbdjLabel.Name = "BfvbdjLabel"
        BfvbdjLabel.Size = New System.Drawing.Size(39, 13)
        BfvbdjLabel.TabIndex = 48
        BfvbdjLabel.Text = "bfvbdj:"
        '
        'DsdjvbLabel
        '
        DsdjvbLabel.AutoSize = True
        DsdjvbLabel.Location = New System.Drawing.Point(13, 726)
        DsdjvbLabel.Name = "DsdjvbLabel"
        DsdjvbLabel.Size = New System.Drawing.Size(41, 13)
        DsdjvbLabel.TabIndex = 50
        DsdjvbLabel.Text = "dsdjvb:"
        '
        'EkgbjebLabel
        '
        EkgbjebLabel.AutoSize = True
        EkgbjebLabel.Location = New System.Drawing.Point(13, 752)
        EkgbjebLabel.Name = "EkgbjebLabel"
        EkgbjebLabel.Size = New System.Drawing.Size(48, 13)
        EkgbjebLabel.TabIndex = 52
        EkgbjebLabel.Text = "ekgbjeb:"
        '
        'BdjvdsLabel
        '
        BdjvdsLabel.AutoSize = True
        BdjvdsLabel.Location = New System.Drawing.Point(13, 775)
        BdjvdsLabel.Name = "BdjvdsLabel"
        BdjvdsLabel.Size = New System.Drawing.Size(41, 13)
        BdjvdsLabel.TabIndex = 54
        BdjvdsLabel.Text = "bdjvds:"
        '
        'BevveLabel
        '
        BevveLabel.AutoSize = True
        BevveLabel.Location = New System.Drawing.Point(13, 831)
        BevveLabel.Name = "BevveLabel"
        BevveLabel.Size = New System.Drawing.Size(40, 13)
        BevveLabel.TabIndex = 56
        BevveLabel.Text = "bevve:"
        '
        'RemarksLabel
        '
        RemarksLabel.AutoSize = True
        RemarksLabel.Location = New System.Drawing.Point(10, 26)
        RemarksLabel.Name = "RemarksLabel"
        RemarksLabel.Size = New System.Drawing.Size(66, 20)
        RemarksLabel.TabIndex = 37
        RemarksLabel.Text = "Remarks:"
        '
        'Option3Label
        '
        Option3Label.AutoSize = True
        Option3Label.Location = New System.Drawing.Point(65, 336)
        Option3Label.Name = "Option3Label"
        Option3Label.Size = New System.Drawing.Size(59, 20)
        Option3Label.TabIndex = 35
        Option3Label.Text = "Option3:"
        '
        'Option2Label
        '
        Option2Label.AutoSize = True
        Option2Label.Location = New System.Drawing.Point(65, 297)
        Option2Label.Name = "Option2Label"
        Option2Label.Size = New System.Drawing.Size(59, 20)
        Option2Label.TabIndex = 34
        Option2Label.Text = "Option2:"
        '
        'Option1Label
        '
        Option1Label.AutoSize = True
        Option1Label.Location = New System.Drawing.Point(65, 261)
        Option1Label.Name = "Option1Label"
        Option1Label.Size = New System.Drawing.Size(59, 20)
        Option1Label.TabIndex = 33
        Option1Label.Text = "Option1:"
        '
        'SemiOption4Label
        '
        SemiOption4Label.AutoSize = True
        SemiOption4Label.Location = New System.Drawing.Point(36, 161)
        SemiOption4Label.Name = "SemiOption4Label"
        SemiOption4Label.Size = New System.Drawing.Size(94, 20)
        SemiOption4Label.TabIndex = 32
        SemiOption4Label.Text = "Semi Option4:"
        '
        'SemiOption3Label
        '
        SemiOption3Label.AutoSize = True
        SemiOption3Label.Location = New System.Drawing.Point(36, 123)
        SemiOption3Label.Name = "SemiOption3Label"
        SemiOption3Label.Size = New System.Drawing.Size(94, 20)
        SemiOption3Label.TabIndex = 31
        SemiOption3Label.Text = "Semi Option3:"
        '
        'SemiOption2Label
        '
        SemiOption2Label.AutoSize = True
        SemiOption2Label.Location = New System.Drawing.Point(36, 85)
        SemiOption2Label.Name = "SemiOption2Label"
        SemiOption2Label.Size = New System.Drawing.Size(94, 20)
        SemiOption2Label.TabIndex = 30
        SemiOption2Label.Text = "Semi Option2:"
        '
        'SemiOption1Label
        '
        SemiOption1Label.AutoSize = True
        SemiOption1Label.Location = New System.Drawing.Point(32, 52)
        SemiOption1Label.Name = "SemiOption1Label"
        SemiOption1Label.Size = New System.Drawing.Size(94, 20)
        SemiOption1Label.TabIndex = 29
        SemiOption1Label.Text = "Semi Option1:"
        '
        'QnPart2Label
        '
        QnPart2Label.AutoSize = True
        QnPart2Label.Location = New System.Drawing.Point(8, 204)
        QnPart2Label.Name = "QnPart2Label"
        QnPart2Label.Size = New System.Drawing.Size(64, 20)
        QnPart2Label.TabIndex = 28
        QnPart2Label.Text = "Qn Part2:"
        '
        'BOCDBindingSource
        '
        Me.BOCDBindingSource.DataMember = "BOCD"
        Me.BOCDBindingSource.DataSource = Me.CVSVKDataSet
        '
        'CVSVKDataSet
        '
        Me.CVSVKDataSet.DataSetName = "CVSVKDataSet"
        Me.CVSVKDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AWTGG25nkvbfBindingSource
        '
        Me.AWTGG25nkvbfBindingSource.DataMember = "AWTGG25nkvbf"
        Me.AWTGG25nkvbfBindingSource.DataSource = Me.CVSVKDataSet
        '
        'BwowtBindingSource
        '
        Me.BwowtBindingSource.DataMember = "Dgcnsdls"
        Me.BwowtBindingSource.DataSource = Me.AWTGG25nkvbfBindingSource
        '
        'FvhjbfhBindingSource
        '
        Me.FvhjbfhBindingSource.DataMember = "fvhjbfh"
        Me.FvhjbfhBindingSource.DataSource = Me.CVSVKDataSet
        '
        'AWTGG25nkvbfTableAdapter
        '
        Me.AWTGG25nkvbfTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AWTGG25nkvbfTableAdapter = Me.AWTGG25nkvbfTableAdapter
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BOCDTableAdapter = Nothing
        Me.TableAdapterManager.bwowtTableAdapter = Me.BwowtTableAdapter
        Me.TableAdapterManager.DJTooP279LKTableAdapter = Nothing
        Me.TableAdapterManager.fvhjbfhTableAdapter = Nothing
        Me.TableAdapterManager.GDggTableAdapter = Nothing
        Me.TableAdapterManager.GPT1257jwpsenTableAdapter = Nothing
        Me.TableAdapterManager.hzcviTableAdapter = Nothing
        Me.TableAdapterManager.KsWesaj99KTableAdapter = Nothing
        Me.TableAdapterManager.NOGDcgw_TableAdapter = Nothing
        Me.TableAdapterManager.OhfeiTableAdapter = Nothing
        Me.TableAdapterManager.sdbfgtTableAdapter = Nothing
        Me.TableAdapterManager.SdnwqiTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = OnlineGPATSoft.CVSVKDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.VCFSTableAdapter = Nothing
        Me.TableAdapterManager.vdsjvbvTableAdapter = Nothing
        '
        'BwowtTableAdapter
        '
        Me.BwowtTableAdapter.ClearBeforeFill = True
        '
        'FvhjbfhTableAdapter
        '
        Me.FvhjbfhTableAdapter.ClearBeforeFill = True
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.SystemColors.Highlight
        Me.Panel11.Controls.Add(Me.Label1)
        Me.Panel11.Controls.Add(Me.Panel17)
        Me.Panel11.Controls.Add(Me.Label12)
        Me.Panel11.Controls.Add(Me.Label14)
        Me.Panel11.Controls.Add(Me.Label29)
        Me.Panel11.Controls.Add(Me.Label30)
        Me.Panel11.Controls.Add(Me.Label31)
        Me.Panel11.Controls.Add(Me.Label32)
        Me.Panel11.Controls.Add(Me.Button4)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel11.Location = New System.Drawing.Point(0, 0)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(818, 509)
        Me.Panel11.TabIndex = 76
        '
        'Panel17
        '
        Me.Panel17.Controls.Add(Me.Dkeif648ermTextBox)
        Me.Panel17.Controls.Add(Me.ComboBox13)
        Me.Panel17.Controls.Add(Me.ComboBox2)
        Me.Panel17.Controls.Add(Me.ComboBox9)
        Me.Panel17.Controls.Add(Me.ComboBox8)
        Me.Panel17.Controls.Add(Me.ComboBox6)
        Me.Panel17.Location = New System.Drawing.Point(698, 99)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(15, 15)
        Me.Panel17.TabIndex = 136
        '
        'Dkeif648ermTextBox
        '
        Me.Dkeif648ermTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AWTGG25nkvbfBindingSource, "dkeif648erm", True))
        Me.Dkeif648ermTextBox.Location = New System.Drawing.Point(85, 19)
        Me.Dkeif648ermTextBox.Name = "Dkeif648ermTextBox"
        Me.Dkeif648ermTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Dkeif648ermTextBox.TabIndex = 134
        '
        'ComboBox13
        '
        Me.ComboBox13.DataSource = Me.BwowtBindingSource
        Me.ComboBox13.DisplayMember = "vwh18tg"
        Me.ComboBox13.FormattingEnabled = True
        Me.ComboBox13.Location = New System.Drawing.Point(85, 194)
        Me.ComboBox13.Name = "ComboBox13"
        Me.ComboBox13.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox13.TabIndex = 132
        Me.ComboBox13.ValueMember = "vwh18tg"
        '
        'ComboBox2
        '
        Me.ComboBox2.DataSource = Me.BwowtBindingSource
        Me.ComboBox2.DisplayMember = "thbfdv"
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(92, 99)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox2.TabIndex = 133
        Me.ComboBox2.ValueMember = "vwh18tg"
        '
        'ComboBox9
        '
        Me.ComboBox9.DataSource = Me.VCFSBindingSource
        Me.ComboBox9.DisplayMember = "ebeqgdv"
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Location = New System.Drawing.Point(77, 163)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox9.TabIndex = 131
        Me.ComboBox9.ValueMember = "egdvx"
        '
        'VCFSBindingSource
        '
        Me.VCFSBindingSource.DataMember = "VCFS"
        Me.VCFSBindingSource.DataSource = Me.CVSVKDataSet
        '
        'ComboBox8
        '
        Me.ComboBox8.DataSource = Me.BOCDBindingSource
        Me.ComboBox8.DisplayMember = "didhvid"
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Location = New System.Drawing.Point(77, 130)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox8.TabIndex = 130
        Me.ComboBox8.ValueMember = "ntwndf"
        '
        'ComboBox6
        '
        Me.ComboBox6.DataSource = Me.FvhjbfhBindingSource
        Me.ComboBox6.DisplayMember = "CDvbve"
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Location = New System.Drawing.Point(81, 61)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox6.TabIndex = 135
        Me.ComboBox6.ValueMember = "CDvbve"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label12.Location = New System.Drawing.Point(337, 198)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(194, 22)
        Me.Label12.TabIndex = 64
        Me.Label12.Text = "Click the below button"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label14.Location = New System.Drawing.Point(222, 280)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(393, 22)
        Me.Label14.TabIndex = 62
        Me.Label14.Text = "See the RIGHT answer for the question at left"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label29.Location = New System.Drawing.Point(161, 240)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(534, 22)
        Me.Label29.TabIndex = 61
        Me.Label29.Text = "See the answer you have selected for each question at bottom"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label30.Location = New System.Drawing.Point(187, 150)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(468, 22)
        Me.Label30.TabIndex = 60
        Me.Label30.Text = "Do you want to see the complete KEY for your paper ?"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label31.Location = New System.Drawing.Point(173, 108)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(490, 22)
        Me.Label31.TabIndex = 59
        Me.Label31.Text = "You have completed the exam and observed your score. "
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label32.Location = New System.Drawing.Point(403, 72)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(74, 22)
        Me.Label32.TabIndex = 58
        Me.Label32.Text = "Great !!"
        '
        'Button4
        '
        Me.Button4.BackgroundImage = My.Resources.Resources.FSFge
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button4.Location = New System.Drawing.Point(346, 392)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(141, 30)
        Me.Button4.TabIndex = 57
        Me.Button4.Text = "Start the KEY"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'BOCDTableAdapter
        '
        Me.BOCDTableAdapter.ClearBeforeFill = True
        '
        'Panel16
        '
        Me.Panel16.Controls.Add(Me.Panel1)
        Me.Panel16.Controls.Add(Me.Panel9)
        Me.Panel16.Controls.Add(Me.GroupBox7)
        Me.Panel16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel16.Location = New System.Drawing.Point(0, 0)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(818, 509)
        Me.Panel16.TabIndex = 129
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Location = New System.Drawing.Point(4, 1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(429, 414)
        Me.Panel1.TabIndex = 77
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.BackColor = System.Drawing.SystemColors.Window
        Me.GroupBox2.Controls.Add(Me.lblQnNo)
        Me.GroupBox2.Controls.Add(Me.EgvfdTextBox)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.Panel6)
        Me.GroupBox2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox2.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(1, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(427, 410)
        Me.GroupBox2.TabIndex = 42
        Me.GroupBox2.TabStop = False
        '
        'lblQnNo
        '
        Me.lblQnNo.AutoSize = True
        Me.lblQnNo.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQnNo.Location = New System.Drawing.Point(47, 17)
        Me.lblQnNo.Name = "lblQnNo"
        Me.lblQnNo.Size = New System.Drawing.Size(30, 20)
        Me.lblQnNo.TabIndex = 127
        Me.lblQnNo.Text = "125"
        '
        'EgvfdTextBox
        '
        Me.EgvfdTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EgvfdTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EgvfdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "egvfd", True))
        Me.EgvfdTextBox.Location = New System.Drawing.Point(8, 41)
        Me.EgvfdTextBox.Multiline = True
        Me.EgvfdTextBox.Name = "EgvfdTextBox"
        Me.EgvfdTextBox.ShortcutsEnabled = False
        Me.EgvfdTextBox.Size = New System.Drawing.Size(411, 47)
        Me.EgvfdTextBox.TabIndex = 86
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(23, 16)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(26, 20)
        Me.Label15.TabIndex = 62
        Me.Label15.Text = "Qn"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(72, 17)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(45, 20)
        Me.Label16.TabIndex = 64
        Me.Label16.Text = "of 125"
        '
        'Panel6
        '
        Me.Panel6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel6.Controls.Add(Me.Panel2)
        Me.Panel6.Location = New System.Drawing.Point(3, 96)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(412, 308)
        Me.Panel6.TabIndex = 68
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.Controls.Add(Me.Panel7)
        Me.Panel2.Controls.Add(Me.Panel4)
        Me.Panel2.Controls.Add(Me.Panel3)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.Panel5)
        Me.Panel2.Controls.Add(Me.Panel14)
        Me.Panel2.Location = New System.Drawing.Point(7, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(392, 298)
        Me.Panel2.TabIndex = 65
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.Label20)
        Me.Panel7.Controls.Add(Me.Label19)
        Me.Panel7.Controls.Add(Me.Label18)
        Me.Panel7.Controls.Add(Me.Label17)
        Me.Panel7.Controls.Add(Me.Label9)
        Me.Panel7.Controls.Add(Me.Label8)
        Me.Panel7.Controls.Add(Me.Label6)
        Me.Panel7.Controls.Add(Me.Label7)
        Me.Panel7.Location = New System.Drawing.Point(48, 6)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(39, 146)
        Me.Panel7.TabIndex = 109
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(12, 91)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(26, 20)
        Me.Label20.TabIndex = 76
        Me.Label20.Text = "(S)"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(12, 62)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(26, 20)
        Me.Label19.TabIndex = 75
        Me.Label19.Text = "(R)"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(12, 34)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(27, 20)
        Me.Label18.TabIndex = 74
        Me.Label18.Text = "(Q)"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(13, 4)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(26, 20)
        Me.Label17.TabIndex = 73
        Me.Label17.Text = "(P)"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(55, 93)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(49, 20)
        Me.Label9.TabIndex = 71
        Me.Label9.Text = "Label9"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(55, 64)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(49, 20)
        Me.Label8.TabIndex = 70
        Me.Label8.Text = "Label8"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(55, 5)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(49, 20)
        Me.Label6.TabIndex = 69
        Me.Label6.Text = "Label6"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(55, 36)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(49, 20)
        Me.Label7.TabIndex = 68
        Me.Label7.Text = "Label7"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Panel4.Controls.Add(Me.pbxFig)
        Me.Panel4.Location = New System.Drawing.Point(467, 8)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(73, 152)
        Me.Panel4.TabIndex = 108
        '
        'pbxFig
        '
        Me.pbxFig.Location = New System.Drawing.Point(29, 3)
        Me.pbxFig.Name = "pbxFig"
        Me.pbxFig.Size = New System.Drawing.Size(661, 140)
        Me.pbxFig.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pbxFig.TabIndex = 90
        Me.pbxFig.TabStop = False
        '
        'Panel3
        '
        Me.Panel3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel3.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Panel3.Controls.Add(Me.pbxS)
        Me.Panel3.Controls.Add(Me.pbxR)
        Me.Panel3.Controls.Add(Me.pbxQ)
        Me.Panel3.Controls.Add(Me.GroupBox9)
        Me.Panel3.Controls.Add(Me.pbxP)
        Me.Panel3.Controls.Add(Me.Label24)
        Me.Panel3.Controls.Add(Me.Label23)
        Me.Panel3.Controls.Add(Me.Label22)
        Me.Panel3.Controls.Add(Me.Label21)
        Me.Panel3.Location = New System.Drawing.Point(203, 6)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(87, 28)
        Me.Panel3.TabIndex = 107
        '
        'pbxS
        '
        Me.pbxS.Location = New System.Drawing.Point(489, 27)
        Me.pbxS.Name = "pbxS"
        Me.pbxS.Size = New System.Drawing.Size(76, 109)
        Me.pbxS.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbxS.TabIndex = 93
        Me.pbxS.TabStop = False
        '
        'pbxR
        '
        Me.pbxR.Location = New System.Drawing.Point(358, 18)
        Me.pbxR.Name = "pbxR"
        Me.pbxR.Size = New System.Drawing.Size(71, 121)
        Me.pbxR.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbxR.TabIndex = 92
        Me.pbxR.TabStop = False
        '
        'pbxQ
        '
        Me.pbxQ.Location = New System.Drawing.Point(187, 9)
        Me.pbxQ.Name = "pbxQ"
        Me.pbxQ.Size = New System.Drawing.Size(111, 135)
        Me.pbxQ.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pbxQ.TabIndex = 91
        Me.pbxQ.TabStop = False
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.PictureBox3)
        Me.GroupBox9.Controls.Add(Me.GroupBox4)
        Me.GroupBox9.Controls.Add(Me.PictureBox7)
        Me.GroupBox9.Controls.Add(Me.ComboPrevPict)
        Me.GroupBox9.Controls.Add(Me.ComboNextPic)
        Me.GroupBox9.Location = New System.Drawing.Point(733, 63)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(10, 15)
        Me.GroupBox9.TabIndex = 67
        Me.GroupBox9.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Location = New System.Drawing.Point(195, 64)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(21, 23)
        Me.PictureBox3.TabIndex = 65
        Me.PictureBox3.TabStop = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.txtNegative)
        Me.GroupBox4.Controls.Add(RemarksLabel)
        Me.GroupBox4.Controls.Add(Me.txtPositive)
        Me.GroupBox4.Controls.Add(Me.lbltimer)
        Me.GroupBox4.Controls.Add(Me.lblTime)
        Me.GroupBox4.Controls.Add(Me.RemarksTextBox)
        Me.GroupBox4.Controls.Add(Me.QnPart2TextBox)
        Me.GroupBox4.Controls.Add(Option3Label)
        Me.GroupBox4.Controls.Add(Me.QnPart1TextBox)
        Me.GroupBox4.Controls.Add(Me.Option3TextBox)
        Me.GroupBox4.Controls.Add(Me.Option4TextBox)
        Me.GroupBox4.Controls.Add(Option2Label)
        Me.GroupBox4.Controls.Add(Me.Option2TextBox)
        Me.GroupBox4.Controls.Add(Option1Label)
        Me.GroupBox4.Controls.Add(Me.Option1TextBox)
        Me.GroupBox4.Controls.Add(SemiOption4Label)
        Me.GroupBox4.Controls.Add(Me.SemiOption4TextBox)
        Me.GroupBox4.Controls.Add(SemiOption3Label)
        Me.GroupBox4.Controls.Add(Me.SemiOption3TextBox)
        Me.GroupBox4.Controls.Add(SemiOption2Label)
        Me.GroupBox4.Controls.Add(Me.SemiOption2TextBox)
        Me.GroupBox4.Controls.Add(SemiOption1Label)
        Me.GroupBox4.Controls.Add(Me.SemiOption1TextBox)
        Me.GroupBox4.Controls.Add(QnPart2Label)
        Me.GroupBox4.Location = New System.Drawing.Point(98, 91)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(10, 15)
        Me.GroupBox4.TabIndex = 38
        Me.GroupBox4.TabStop = False
        '
        'txtNegative
        '
        Me.txtNegative.Location = New System.Drawing.Point(133, 56)
        Me.txtNegative.Name = "txtNegative"
        Me.txtNegative.Size = New System.Drawing.Size(100, 26)
        Me.txtNegative.TabIndex = 46
        '
        'txtPositive
        '
        Me.txtPositive.Location = New System.Drawing.Point(68, 48)
        Me.txtPositive.Name = "txtPositive"
        Me.txtPositive.Size = New System.Drawing.Size(100, 26)
        Me.txtPositive.TabIndex = 45
        '
        'lbltimer
        '
        Me.lbltimer.AutoSize = True
        Me.lbltimer.Location = New System.Drawing.Point(138, 66)
        Me.lbltimer.Name = "lbltimer"
        Me.lbltimer.Size = New System.Drawing.Size(56, 20)
        Me.lbltimer.TabIndex = 61
        Me.lbltimer.Text = "Label11"
        '
        'lblTime
        '
        Me.lblTime.AutoSize = True
        Me.lblTime.Location = New System.Drawing.Point(77, 52)
        Me.lblTime.Name = "lblTime"
        Me.lblTime.Size = New System.Drawing.Size(56, 20)
        Me.lblTime.TabIndex = 60
        Me.lblTime.Text = "Label11"
        '
        'RemarksTextBox
        '
        Me.RemarksTextBox.Location = New System.Drawing.Point(68, 23)
        Me.RemarksTextBox.Name = "RemarksTextBox"
        Me.RemarksTextBox.Size = New System.Drawing.Size(100, 26)
        Me.RemarksTextBox.TabIndex = 38
        '
        'QnPart2TextBox
        '
        Me.QnPart2TextBox.Location = New System.Drawing.Point(68, 170)
        Me.QnPart2TextBox.Multiline = True
        Me.QnPart2TextBox.Name = "QnPart2TextBox"
        Me.QnPart2TextBox.Size = New System.Drawing.Size(354, 51)
        Me.QnPart2TextBox.TabIndex = 29
        '
        'QnPart1TextBox
        '
        Me.QnPart1TextBox.Location = New System.Drawing.Point(68, 20)
        Me.QnPart1TextBox.Multiline = True
        Me.QnPart1TextBox.Name = "QnPart1TextBox"
        Me.QnPart1TextBox.Size = New System.Drawing.Size(354, 45)
        Me.QnPart1TextBox.TabIndex = 28
        '
        'Option3TextBox
        '
        Me.Option3TextBox.Location = New System.Drawing.Point(118, 333)
        Me.Option3TextBox.Name = "Option3TextBox"
        Me.Option3TextBox.Size = New System.Drawing.Size(100, 26)
        Me.Option3TextBox.TabIndex = 36
        '
        'Option4TextBox
        '
        Me.Option4TextBox.Location = New System.Drawing.Point(265, 269)
        Me.Option4TextBox.Name = "Option4TextBox"
        Me.Option4TextBox.Size = New System.Drawing.Size(100, 26)
        Me.Option4TextBox.TabIndex = 37
        '
        'Option2TextBox
        '
        Me.Option2TextBox.Location = New System.Drawing.Point(118, 294)
        Me.Option2TextBox.Name = "Option2TextBox"
        Me.Option2TextBox.Size = New System.Drawing.Size(100, 26)
        Me.Option2TextBox.TabIndex = 35
        '
        'Option1TextBox
        '
        Me.Option1TextBox.Location = New System.Drawing.Point(118, 258)
        Me.Option1TextBox.Name = "Option1TextBox"
        Me.Option1TextBox.Size = New System.Drawing.Size(100, 26)
        Me.Option1TextBox.TabIndex = 34
        '
        'SemiOption4TextBox
        '
        Me.SemiOption4TextBox.Location = New System.Drawing.Point(115, 158)
        Me.SemiOption4TextBox.Name = "SemiOption4TextBox"
        Me.SemiOption4TextBox.Size = New System.Drawing.Size(100, 26)
        Me.SemiOption4TextBox.TabIndex = 33
        '
        'SemiOption3TextBox
        '
        Me.SemiOption3TextBox.Location = New System.Drawing.Point(115, 120)
        Me.SemiOption3TextBox.Name = "SemiOption3TextBox"
        Me.SemiOption3TextBox.Size = New System.Drawing.Size(100, 26)
        Me.SemiOption3TextBox.TabIndex = 32
        '
        'SemiOption2TextBox
        '
        Me.SemiOption2TextBox.Location = New System.Drawing.Point(115, 82)
        Me.SemiOption2TextBox.Name = "SemiOption2TextBox"
        Me.SemiOption2TextBox.Size = New System.Drawing.Size(100, 26)
        Me.SemiOption2TextBox.TabIndex = 31
        '
        'SemiOption1TextBox
        '
        Me.SemiOption1TextBox.Location = New System.Drawing.Point(111, 49)
        Me.SemiOption1TextBox.Name = "SemiOption1TextBox"
        Me.SemiOption1TextBox.Size = New System.Drawing.Size(100, 26)
        Me.SemiOption1TextBox.TabIndex = 30
        '
        'PictureBox7
        '
        Me.PictureBox7.Location = New System.Drawing.Point(184, 33)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(21, 16)
        Me.PictureBox7.TabIndex = 64
        Me.PictureBox7.TabStop = False
        '
        'ComboPrevPict
        '
        Me.ComboPrevPict.FormattingEnabled = True
        Me.ComboPrevPict.Location = New System.Drawing.Point(20, 77)
        Me.ComboPrevPict.Name = "ComboPrevPict"
        Me.ComboPrevPict.Size = New System.Drawing.Size(121, 28)
        Me.ComboPrevPict.TabIndex = 65
        '
        'ComboNextPic
        '
        Me.ComboNextPic.FormattingEnabled = True
        Me.ComboNextPic.Location = New System.Drawing.Point(25, 33)
        Me.ComboNextPic.Name = "ComboNextPic"
        Me.ComboNextPic.Size = New System.Drawing.Size(121, 28)
        Me.ComboNextPic.TabIndex = 66
        '
        'pbxP
        '
        Me.pbxP.Location = New System.Drawing.Point(58, 18)
        Me.pbxP.Name = "pbxP"
        Me.pbxP.Size = New System.Drawing.Size(70, 121)
        Me.pbxP.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pbxP.TabIndex = 90
        Me.pbxP.TabStop = False
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(452, 116)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(26, 20)
        Me.Label24.TabIndex = 83
        Me.Label24.Text = "(S)"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(321, 117)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(26, 20)
        Me.Label23.TabIndex = 85
        Me.Label23.Text = "(R)"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(150, 121)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(27, 20)
        Me.Label22.TabIndex = 84
        Me.Label22.Text = "(Q)"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(16, 122)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(26, 20)
        Me.Label21.TabIndex = 83
        Me.Label21.Text = "(P)"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(54, 173)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(56, 20)
        Me.Label10.TabIndex = 83
        Me.Label10.Text = "Label10"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Panel5.Controls.Add(Me.Label28)
        Me.Panel5.Controls.Add(Me.Label27)
        Me.Panel5.Controls.Add(Me.Label26)
        Me.Panel5.Controls.Add(Me.Label25)
        Me.Panel5.Location = New System.Drawing.Point(106, 6)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(199, 151)
        Me.Panel5.TabIndex = 105
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(25, 103)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(76, 20)
        Me.Label28.TabIndex = 97
        Me.Label28.Text = "Reason[r] :"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(10, 21)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(91, 20)
        Me.Label27.TabIndex = 96
        Me.Label27.Text = "Assertion [a]:"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(108, 104)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(56, 20)
        Me.Label26.TabIndex = 95
        Me.Label26.Text = "Label26"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(107, 22)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(56, 20)
        Me.Label25.TabIndex = 67
        Me.Label25.Text = "Label25"
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.RadioButton4)
        Me.Panel14.Controls.Add(Me.RadioButton3)
        Me.Panel14.Controls.Add(Me.RadioButton2)
        Me.Panel14.Controls.Add(Me.RadioButton1)
        Me.Panel14.Location = New System.Drawing.Point(16, 205)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(346, 125)
        Me.Panel14.TabIndex = 81
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(48, 98)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(106, 24)
        Me.RadioButton4.TabIndex = 80
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "RadioButton4"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(48, 72)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(106, 24)
        Me.RadioButton3.TabIndex = 79
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "RadioButton3"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(48, 47)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(106, 24)
        Me.RadioButton2.TabIndex = 78
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "RadioButton2"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(48, 20)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(106, 24)
        Me.RadioButton1.TabIndex = 77
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "RadioButton1"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Panel9
        '
        Me.Panel9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel9.BackColor = System.Drawing.Color.DarkOrange
        Me.Panel9.Controls.Add(Me.TextBox1)
        Me.Panel9.Controls.Add(Me.Panel15)
        Me.Panel9.Controls.Add(Me.Panel8)
        Me.Panel9.Controls.Add(Me.Label33)
        Me.Panel9.Controls.Add(Me.Button1)
        Me.Panel9.Controls.Add(Me.Panel10)
        Me.Panel9.Controls.Add(Me.Button7)
        Me.Panel9.Controls.Add(Me.Panel12)
        Me.Panel9.Location = New System.Drawing.Point(399, 1)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(417, 414)
        Me.Panel9.TabIndex = 76
        '
        'TextBox1
        '
        Me.TextBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox1.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(50, 119)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ShortcutsEnabled = False
        Me.TextBox1.Size = New System.Drawing.Size(359, 140)
        Me.TextBox1.TabIndex = 87
        '
        'Panel15
        '
        Me.Panel15.Controls.Add(Me.ComboBox4)
        Me.Panel15.Controls.Add(Me.ComboBox10)
        Me.Panel15.Controls.Add(Me.TextBox2)
        Me.Panel15.Controls.Add(Me.ComboBox7)
        Me.Panel15.Controls.Add(Me.ComboBox5)
        Me.Panel15.Controls.Add(Me.Cnelfcveo516dTextBox)
        Me.Panel15.Controls.Add(Me.ComboBox1)
        Me.Panel15.Controls.Add(Me.VndoveTextBox)
        Me.Panel15.Controls.Add(VSVhvLabel)
        Me.Panel15.Controls.Add(Me.ComboBox3)
        Me.Panel15.Controls.Add(Me.VSVhvTextBox)
        Me.Panel15.Controls.Add(CDvbveLabel)
        Me.Panel15.Controls.Add(Me.CDvbveTextBox)
        Me.Panel15.Controls.Add(Me.Label37)
        Me.Panel15.Controls.Add(Me.BAIffTextBox)
        Me.Panel15.Controls.Add(BAIffLabel)
        Me.Panel15.Controls.Add(Me.Panel13)
        Me.Panel15.Controls.Add(Me.ExplanationTextBox)
        Me.Panel15.Location = New System.Drawing.Point(379, 13)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(10, 10)
        Me.Panel15.TabIndex = 85
        '
        'ComboBox4
        '
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Location = New System.Drawing.Point(80, 10)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(37, 21)
        Me.ComboBox4.TabIndex = 127
        '
        'ComboBox10
        '
        Me.ComboBox10.DataSource = Me.BOCDBindingSource
        Me.ComboBox10.DisplayMember = "ntwndf"
        Me.ComboBox10.FormattingEnabled = True
        Me.ComboBox10.Location = New System.Drawing.Point(46, 76)
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.Size = New System.Drawing.Size(25, 21)
        Me.ComboBox10.TabIndex = 123
        Me.ComboBox10.ValueMember = "vbege"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(9, 94)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(25, 20)
        Me.TextBox2.TabIndex = 126
        '
        'ComboBox7
        '
        Me.ComboBox7.DataSource = Me.AWTGG25nkvbfBindingSource
        Me.ComboBox7.DisplayMember = "cnelfcveo516d"
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Location = New System.Drawing.Point(42, 3)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox7.TabIndex = 124
        Me.ComboBox7.ValueMember = "jbdsbsksdn"
        '
        'ComboBox5
        '
        Me.ComboBox5.DataSource = Me.BwowtBindingSource
        Me.ComboBox5.DisplayMember = "vfvevge"
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Location = New System.Drawing.Point(24, 65)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(47, 21)
        Me.ComboBox5.TabIndex = 125
        Me.ComboBox5.ValueMember = "thbfdv"
        '
        'Cnelfcveo516dTextBox
        '
        Me.Cnelfcveo516dTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AWTGG25nkvbfBindingSource, "cnelfcveo516d", True))
        Me.Cnelfcveo516dTextBox.Location = New System.Drawing.Point(33, 26)
        Me.Cnelfcveo516dTextBox.Name = "Cnelfcveo516dTextBox"
        Me.Cnelfcveo516dTextBox.Size = New System.Drawing.Size(41, 20)
        Me.Cnelfcveo516dTextBox.TabIndex = 88
        '
        'ComboBox1
        '
        Me.ComboBox1.DataSource = Me.BwowtBindingSource
        Me.ComboBox1.DisplayMember = "vwh18tg"
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(13, 89)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(21, 21)
        Me.ComboBox1.TabIndex = 126
        Me.ComboBox1.ValueMember = "vwh18tg"
        '
        'VndoveTextBox
        '
        Me.VndoveTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BOCDBindingSource, "vndove", True))
        Me.VndoveTextBox.Location = New System.Drawing.Point(3, 48)
        Me.VndoveTextBox.Name = "VndoveTextBox"
        Me.VndoveTextBox.Size = New System.Drawing.Size(100, 20)
        Me.VndoveTextBox.TabIndex = 125
        '
        'ComboBox3
        '
        Me.ComboBox3.DisplayMember = "QnNo"
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(191, 30)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(37, 21)
        Me.ComboBox3.TabIndex = 79
        Me.ComboBox3.ValueMember = "QnNo"
        '
        'VSVhvTextBox
        '
        Me.VSVhvTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FvhjbfhBindingSource, "VSVhv", True))
        Me.VSVhvTextBox.Location = New System.Drawing.Point(262, 62)
        Me.VSVhvTextBox.Name = "VSVhvTextBox"
        Me.VSVhvTextBox.Size = New System.Drawing.Size(100, 20)
        Me.VSVhvTextBox.TabIndex = 84
        '
        'CDvbveTextBox
        '
        Me.CDvbveTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FvhjbfhBindingSource, "CDvbve", True))
        Me.CDvbveTextBox.Location = New System.Drawing.Point(255, 23)
        Me.CDvbveTextBox.Name = "CDvbveTextBox"
        Me.CDvbveTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CDvbveTextBox.TabIndex = 83
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(121, 44)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(25, 13)
        Me.Label37.TabIndex = 82
        Me.Label37.Text = "125"
        '
        'BAIffTextBox
        '
        Me.BAIffTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AWTGG25nkvbfBindingSource, "BAIff", True))
        Me.BAIffTextBox.Location = New System.Drawing.Point(57, 70)
        Me.BAIffTextBox.Name = "BAIffTextBox"
        Me.BAIffTextBox.Size = New System.Drawing.Size(100, 20)
        Me.BAIffTextBox.TabIndex = 77
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(IdhptepgLabel)
        Me.Panel13.Controls.Add(Me.IdhptepgTextBox)
        Me.Panel13.Controls.Add(WtgomgwgLabel)
        Me.Panel13.Controls.Add(Me.WtgomgwgTextBox)
        Me.Panel13.Controls.Add(Efo5153gfLabel)
        Me.Panel13.Controls.Add(Me.Efo5153gfTextBox)
        Me.Panel13.Controls.Add(GebwjwLabel)
        Me.Panel13.Controls.Add(Me.GebwjwTextBox)
        Me.Panel13.Controls.Add(WvmgteLabel)
        Me.Panel13.Controls.Add(Me.WvmgteTextBox)
        Me.Panel13.Controls.Add(PasswordLabel)
        Me.Panel13.Controls.Add(Me.PasswordTextBox)
        Me.Panel13.Controls.Add(UserNameLabel)
        Me.Panel13.Controls.Add(Me.UserNameTextBox)
        Me.Panel13.Controls.Add(EgwgigLabel)
        Me.Panel13.Controls.Add(Me.EgwgigTextBox)
        Me.Panel13.Location = New System.Drawing.Point(33, 21)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(21, 24)
        Me.Panel13.TabIndex = 81
        '
        'IdhptepgTextBox
        '
        Me.IdhptepgTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FvhjbfhBindingSource, "idhptepg", True))
        Me.IdhptepgTextBox.Location = New System.Drawing.Point(97, 23)
        Me.IdhptepgTextBox.Name = "IdhptepgTextBox"
        Me.IdhptepgTextBox.Size = New System.Drawing.Size(100, 20)
        Me.IdhptepgTextBox.TabIndex = 1
        '
        'WtgomgwgTextBox
        '
        Me.WtgomgwgTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FvhjbfhBindingSource, "wtgomgwg", True))
        Me.WtgomgwgTextBox.Location = New System.Drawing.Point(97, 49)
        Me.WtgomgwgTextBox.Name = "WtgomgwgTextBox"
        Me.WtgomgwgTextBox.Size = New System.Drawing.Size(100, 20)
        Me.WtgomgwgTextBox.TabIndex = 3
        '
        'Efo5153gfTextBox
        '
        Me.Efo5153gfTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FvhjbfhBindingSource, "efo5153gf", True))
        Me.Efo5153gfTextBox.Location = New System.Drawing.Point(97, 75)
        Me.Efo5153gfTextBox.Name = "Efo5153gfTextBox"
        Me.Efo5153gfTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Efo5153gfTextBox.TabIndex = 5
        '
        'GebwjwTextBox
        '
        Me.GebwjwTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FvhjbfhBindingSource, "gebwjw", True))
        Me.GebwjwTextBox.Location = New System.Drawing.Point(97, 101)
        Me.GebwjwTextBox.Name = "GebwjwTextBox"
        Me.GebwjwTextBox.Size = New System.Drawing.Size(100, 20)
        Me.GebwjwTextBox.TabIndex = 7
        '
        'WvmgteTextBox
        '
        Me.WvmgteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FvhjbfhBindingSource, "wvmgte", True))
        Me.WvmgteTextBox.Location = New System.Drawing.Point(97, 127)
        Me.WvmgteTextBox.Name = "WvmgteTextBox"
        Me.WvmgteTextBox.Size = New System.Drawing.Size(100, 20)
        Me.WvmgteTextBox.TabIndex = 9
        '
        'PasswordTextBox
        '
        Me.PasswordTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FvhjbfhBindingSource, "Password", True))
        Me.PasswordTextBox.Location = New System.Drawing.Point(97, 153)
        Me.PasswordTextBox.Name = "PasswordTextBox"
        Me.PasswordTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PasswordTextBox.TabIndex = 11
        '
        'UserNameTextBox
        '
        Me.UserNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FvhjbfhBindingSource, "userName", True))
        Me.UserNameTextBox.Location = New System.Drawing.Point(97, 179)
        Me.UserNameTextBox.Name = "UserNameTextBox"
        Me.UserNameTextBox.Size = New System.Drawing.Size(100, 20)
        Me.UserNameTextBox.TabIndex = 13
        '
        'EgwgigTextBox
        '
        Me.EgwgigTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FvhjbfhBindingSource, "egwgig", True))
        Me.EgwgigTextBox.Location = New System.Drawing.Point(97, 205)
        Me.EgwgigTextBox.Name = "EgwgigTextBox"
        Me.EgwgigTextBox.Size = New System.Drawing.Size(100, 20)
        Me.EgwgigTextBox.TabIndex = 15
        '
        'ExplanationTextBox
        '
        Me.ExplanationTextBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ExplanationTextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExplanationTextBox.Location = New System.Drawing.Point(70, 15)
        Me.ExplanationTextBox.Multiline = True
        Me.ExplanationTextBox.Name = "ExplanationTextBox"
        Me.ExplanationTextBox.Size = New System.Drawing.Size(0, 0)
        Me.ExplanationTextBox.TabIndex = 66
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Vwh18tgLabel)
        Me.Panel8.Controls.Add(Me.BwnpwnTextBox)
        Me.Panel8.Controls.Add(Me.Vwh18tgTextBox)
        Me.Panel8.Controls.Add(BwnpwnLabel)
        Me.Panel8.Controls.Add(Bwbt165dLabel)
        Me.Panel8.Controls.Add(Me.Bwbt165dTextBox)
        Me.Panel8.Controls.Add(GogwiLabel)
        Me.Panel8.Controls.Add(Me.GogwiTextBox)
        Me.Panel8.Controls.Add(Vadvog36eLabel)
        Me.Panel8.Controls.Add(Me.Vadvog36eTextBox)
        Me.Panel8.Controls.Add(ProductNameLabel)
        Me.Panel8.Controls.Add(Me.ProductNameTextBox)
        Me.Panel8.Controls.Add(JdhbdfjgdLabel)
        Me.Panel8.Controls.Add(Me.JdhbdfjgdTextBox)
        Me.Panel8.Controls.Add(DCTsdwgiLabel)
        Me.Panel8.Controls.Add(Me.DCTsdwgiTextBox)
        Me.Panel8.Controls.Add(FefvcvLabel)
        Me.Panel8.Controls.Add(Me.FefvcvTextBox)
        Me.Panel8.Controls.Add(EgvfdLabel)
        Me.Panel8.Controls.Add(TbevfdLabel)
        Me.Panel8.Controls.Add(Me.TbevfdTextBox)
        Me.Panel8.Controls.Add(EgfvdsLabel)
        Me.Panel8.Controls.Add(Me.EgfvdsTextBox)
        Me.Panel8.Controls.Add(BgehbcLabel)
        Me.Panel8.Controls.Add(Me.BgehbcTextBox)
        Me.Panel8.Controls.Add(TjhhjffbfdbLabel)
        Me.Panel8.Controls.Add(Me.TjhhjffbfdbTextBox)
        Me.Panel8.Controls.Add(VCVDsLabel)
        Me.Panel8.Controls.Add(Me.VCVDsTextBox)
        Me.Panel8.Controls.Add(VfvevgeLabel)
        Me.Panel8.Controls.Add(Me.VfvevgeTextBox)
        Me.Panel8.Controls.Add(ThbfdvLabel)
        Me.Panel8.Controls.Add(Me.ThbfdvTextBox)
        Me.Panel8.Controls.Add(NetwbLabel)
        Me.Panel8.Controls.Add(Me.NetwbTextBox)
        Me.Panel8.Controls.Add(BwtLabel)
        Me.Panel8.Controls.Add(Me.BwtPictureBox)
        Me.Panel8.Controls.Add(BwntnLabel)
        Me.Panel8.Controls.Add(Me.BwntnPictureBox)
        Me.Panel8.Controls.Add(FFDfLabel)
        Me.Panel8.Controls.Add(Me.FFDfTextBox)
        Me.Panel8.Controls.Add(FftiLabel)
        Me.Panel8.Controls.Add(Me.FftiTextBox)
        Me.Panel8.Controls.Add(HnowithLabel)
        Me.Panel8.Controls.Add(Me.HnowithTextBox)
        Me.Panel8.Controls.Add(FghshLabel)
        Me.Panel8.Controls.Add(Me.FghshTextBox)
        Me.Panel8.Controls.Add(BfvbdjLabel)
        Me.Panel8.Controls.Add(Me.BfvbdjTextBox)
        Me.Panel8.Controls.Add(DsdjvbLabel)
        Me.Panel8.Controls.Add(Me.DsdjvbTextBox)
        Me.Panel8.Controls.Add(EkgbjebLabel)
        Me.Panel8.Controls.Add(Me.EkgbjebTextBox)
        Me.Panel8.Controls.Add(BdjvdsLabel)
        Me.Panel8.Controls.Add(Me.BdjvdsPictureBox)
        Me.Panel8.Controls.Add(BevveLabel)
        Me.Panel8.Controls.Add(Me.BevvePictureBox)
        Me.Panel8.Location = New System.Drawing.Point(26, 21)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(10, 16)
        Me.Panel8.TabIndex = 78
        '
        'BwnpwnTextBox
        '
        Me.BwnpwnTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BwnpwnTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "bwnpwn", True))
        Me.BwnpwnTextBox.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BwnpwnTextBox.Location = New System.Drawing.Point(7, 6)
        Me.BwnpwnTextBox.Multiline = True
        Me.BwnpwnTextBox.Name = "BwnpwnTextBox"
        Me.BwnpwnTextBox.Size = New System.Drawing.Size(0, 11)
        Me.BwnpwnTextBox.TabIndex = 86
        '
        'Vwh18tgTextBox
        '
        Me.Vwh18tgTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "vwh18tg", True))
        Me.Vwh18tgTextBox.Location = New System.Drawing.Point(97, 13)
        Me.Vwh18tgTextBox.Name = "Vwh18tgTextBox"
        Me.Vwh18tgTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Vwh18tgTextBox.TabIndex = 1
        '
        'Bwbt165dTextBox
        '
        Me.Bwbt165dTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "bwbt165d", True))
        Me.Bwbt165dTextBox.Location = New System.Drawing.Point(97, 65)
        Me.Bwbt165dTextBox.Name = "Bwbt165dTextBox"
        Me.Bwbt165dTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Bwbt165dTextBox.TabIndex = 5
        '
        'GogwiTextBox
        '
        Me.GogwiTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "gogwi", True))
        Me.GogwiTextBox.Location = New System.Drawing.Point(97, 91)
        Me.GogwiTextBox.Name = "GogwiTextBox"
        Me.GogwiTextBox.Size = New System.Drawing.Size(100, 20)
        Me.GogwiTextBox.TabIndex = 7
        '
        'Vadvog36eTextBox
        '
        Me.Vadvog36eTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "vadvog36e", True))
        Me.Vadvog36eTextBox.Location = New System.Drawing.Point(97, 117)
        Me.Vadvog36eTextBox.Name = "Vadvog36eTextBox"
        Me.Vadvog36eTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Vadvog36eTextBox.TabIndex = 9
        '
        'ProductNameTextBox
        '
        Me.ProductNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "ProductName", True))
        Me.ProductNameTextBox.Location = New System.Drawing.Point(97, 143)
        Me.ProductNameTextBox.Name = "ProductNameTextBox"
        Me.ProductNameTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ProductNameTextBox.TabIndex = 11
        '
        'JdhbdfjgdTextBox
        '
        Me.JdhbdfjgdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "jdhbdfjgd", True))
        Me.JdhbdfjgdTextBox.Location = New System.Drawing.Point(97, 169)
        Me.JdhbdfjgdTextBox.Name = "JdhbdfjgdTextBox"
        Me.JdhbdfjgdTextBox.Size = New System.Drawing.Size(100, 20)
        Me.JdhbdfjgdTextBox.TabIndex = 13
        '
        'DCTsdwgiTextBox
        '
        Me.DCTsdwgiTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "DCTsdwgi", True))
        Me.DCTsdwgiTextBox.Location = New System.Drawing.Point(97, 195)
        Me.DCTsdwgiTextBox.Name = "DCTsdwgiTextBox"
        Me.DCTsdwgiTextBox.Size = New System.Drawing.Size(100, 20)
        Me.DCTsdwgiTextBox.TabIndex = 15
        '
        'FefvcvTextBox
        '
        Me.FefvcvTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "fefvcv", True))
        Me.FefvcvTextBox.Location = New System.Drawing.Point(97, 221)
        Me.FefvcvTextBox.Name = "FefvcvTextBox"
        Me.FefvcvTextBox.Size = New System.Drawing.Size(100, 20)
        Me.FefvcvTextBox.TabIndex = 17
        '
        'TbevfdTextBox
        '
        Me.TbevfdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "tbevfd", True))
        Me.TbevfdTextBox.Location = New System.Drawing.Point(97, 273)
        Me.TbevfdTextBox.Name = "TbevfdTextBox"
        Me.TbevfdTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TbevfdTextBox.TabIndex = 21
        '
        'EgfvdsTextBox
        '
        Me.EgfvdsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "egfvds", True))
        Me.EgfvdsTextBox.Location = New System.Drawing.Point(97, 299)
        Me.EgfvdsTextBox.Name = "EgfvdsTextBox"
        Me.EgfvdsTextBox.Size = New System.Drawing.Size(100, 20)
        Me.EgfvdsTextBox.TabIndex = 23
        '
        'BgehbcTextBox
        '
        Me.BgehbcTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "bgehbc", True))
        Me.BgehbcTextBox.Location = New System.Drawing.Point(97, 325)
        Me.BgehbcTextBox.Name = "BgehbcTextBox"
        Me.BgehbcTextBox.Size = New System.Drawing.Size(100, 20)
        Me.BgehbcTextBox.TabIndex = 25
        '
        'TjhhjffbfdbTextBox
        '
        Me.TjhhjffbfdbTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "tjhhjffbfdb", True))
        Me.TjhhjffbfdbTextBox.Location = New System.Drawing.Point(97, 351)
        Me.TjhhjffbfdbTextBox.Name = "TjhhjffbfdbTextBox"
        Me.TjhhjffbfdbTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TjhhjffbfdbTextBox.TabIndex = 27
        '
        'VCVDsTextBox
        '
        Me.VCVDsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "VCVDs", True))
        Me.VCVDsTextBox.Location = New System.Drawing.Point(97, 377)
        Me.VCVDsTextBox.Name = "VCVDsTextBox"
        Me.VCVDsTextBox.Size = New System.Drawing.Size(100, 20)
        Me.VCVDsTextBox.TabIndex = 29
        '
        'VfvevgeTextBox
        '
        Me.VfvevgeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "vfvevge", True))
        Me.VfvevgeTextBox.Location = New System.Drawing.Point(97, 403)
        Me.VfvevgeTextBox.Name = "VfvevgeTextBox"
        Me.VfvevgeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.VfvevgeTextBox.TabIndex = 31
        '
        'ThbfdvTextBox
        '
        Me.ThbfdvTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "thbfdv", True))
        Me.ThbfdvTextBox.Location = New System.Drawing.Point(97, 429)
        Me.ThbfdvTextBox.Name = "ThbfdvTextBox"
        Me.ThbfdvTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ThbfdvTextBox.TabIndex = 33
        '
        'NetwbTextBox
        '
        Me.NetwbTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "netwb", True))
        Me.NetwbTextBox.Location = New System.Drawing.Point(97, 455)
        Me.NetwbTextBox.Name = "NetwbTextBox"
        Me.NetwbTextBox.Size = New System.Drawing.Size(100, 20)
        Me.NetwbTextBox.TabIndex = 35
        '
        'BwtPictureBox
        '
        Me.BwtPictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.BwowtBindingSource, "bwt", True))
        Me.BwtPictureBox.Location = New System.Drawing.Point(97, 481)
        Me.BwtPictureBox.Name = "BwtPictureBox"
        Me.BwtPictureBox.Size = New System.Drawing.Size(100, 50)
        Me.BwtPictureBox.TabIndex = 37
        Me.BwtPictureBox.TabStop = False
        '
        'BwntnPictureBox
        '
        Me.BwntnPictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.BwowtBindingSource, "bwntn", True))
        Me.BwntnPictureBox.Location = New System.Drawing.Point(97, 537)
        Me.BwntnPictureBox.Name = "BwntnPictureBox"
        Me.BwntnPictureBox.Size = New System.Drawing.Size(100, 50)
        Me.BwntnPictureBox.TabIndex = 39
        Me.BwntnPictureBox.TabStop = False
        '
        'FFDfTextBox
        '
        Me.FFDfTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "FFDf", True))
        Me.FFDfTextBox.Location = New System.Drawing.Point(97, 593)
        Me.FFDfTextBox.Name = "FFDfTextBox"
        Me.FFDfTextBox.Size = New System.Drawing.Size(100, 20)
        Me.FFDfTextBox.TabIndex = 41
        '
        'FftiTextBox
        '
        Me.FftiTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "ffti", True))
        Me.FftiTextBox.Location = New System.Drawing.Point(97, 619)
        Me.FftiTextBox.Name = "FftiTextBox"
        Me.FftiTextBox.Size = New System.Drawing.Size(100, 20)
        Me.FftiTextBox.TabIndex = 43
        '
        'HnowithTextBox
        '
        Me.HnowithTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "hnowith", True))
        Me.HnowithTextBox.Location = New System.Drawing.Point(97, 645)
        Me.HnowithTextBox.Name = "HnowithTextBox"
        Me.HnowithTextBox.Size = New System.Drawing.Size(100, 20)
        Me.HnowithTextBox.TabIndex = 45
        '
        'FghshTextBox
        '
        Me.FghshTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "fghsh", True))
        Me.FghshTextBox.Location = New System.Drawing.Point(97, 671)
        Me.FghshTextBox.Name = "FghshTextBox"
        Me.FghshTextBox.Size = New System.Drawing.Size(100, 20)
        Me.FghshTextBox.TabIndex = 47
        '
        'BfvbdjTextBox
        '
        Me.BfvbdjTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "bfvbdj", True))
        Me.BfvbdjTextBox.Location = New System.Drawing.Point(97, 697)
        Me.BfvbdjTextBox.Name = "BfvbdjTextBox"
        Me.BfvbdjTextBox.Size = New System.Drawing.Size(100, 20)
        Me.BfvbdjTextBox.TabIndex = 49
        '
        'DsdjvbTextBox
        '
        Me.DsdjvbTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "dsdjvb", True))
        Me.DsdjvbTextBox.Location = New System.Drawing.Point(97, 723)
        Me.DsdjvbTextBox.Name = "DsdjvbTextBox"
        Me.DsdjvbTextBox.Size = New System.Drawing.Size(100, 20)
        Me.DsdjvbTextBox.TabIndex = 51
        '
        'EkgbjebTextBox
        '
        Me.EkgbjebTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "ekgbjeb", True))
        Me.EkgbjebTextBox.Location = New System.Drawing.Point(97, 749)
        Me.EkgbjebTextBox.Name = "EkgbjebTextBox"
        Me.EkgbjebTextBox.Size = New System.Drawing.Size(100, 20)
        Me.EkgbjebTextBox.TabIndex = 53
        '
        'BdjvdsPictureBox
        '
        Me.BdjvdsPictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.BwowtBindingSource, "bdjvds", True))
        Me.BdjvdsPictureBox.Location = New System.Drawing.Point(97, 775)
        Me.BdjvdsPictureBox.Name = "BdjvdsPictureBox"
        Me.BdjvdsPictureBox.Size = New System.Drawing.Size(100, 50)
        Me.BdjvdsPictureBox.TabIndex = 55
        Me.BdjvdsPictureBox.TabStop = False
        '
        'BevvePictureBox
        '
        Me.BevvePictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.BwowtBindingSource, "bevve", True))
        Me.BevvePictureBox.Location = New System.Drawing.Point(97, 831)
        Me.BevvePictureBox.Name = "BevvePictureBox"
        Me.BevvePictureBox.Size = New System.Drawing.Size(100, 50)
        Me.BevvePictureBox.TabIndex = 57
        Me.BevvePictureBox.TabStop = False
        '
        'Label33
        '
        Me.Label33.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label33.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label33.Location = New System.Drawing.Point(125, 89)
        Me.Label33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(204, 20)
        Me.Label33.TabIndex = 47
        Me.Label33.Text = "The answer for this question is "
        '
        'Button1
        '
        Me.Button1.BackgroundImage = CType(resources.GetObject("Button1.BackgroundImage"), System.Drawing.Image)
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button1.Location = New System.Drawing.Point(154, 13)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(141, 30)
        Me.Button1.TabIndex = 70
        Me.Button1.Text = "NEXT"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Panel10
        '
        Me.Panel10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel10.Location = New System.Drawing.Point(43, 116)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(367, 168)
        Me.Panel10.TabIndex = 55
        '
        'Button7
        '
        Me.Button7.BackgroundImage = CType(resources.GetObject("Button7.BackgroundImage"), System.Drawing.Image)
        Me.Button7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button7.Location = New System.Drawing.Point(154, 49)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(141, 30)
        Me.Button7.TabIndex = 71
        Me.Button7.Text = "PREVIOUS"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Panel12
        '
        Me.Panel12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel12.Controls.Add(Me.Label34)
        Me.Panel12.Controls.Add(Me.Button3)
        Me.Panel12.Location = New System.Drawing.Point(59, 296)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(379, 93)
        Me.Panel12.TabIndex = 54
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Arial Narrow", 16.0!, System.Drawing.FontStyle.Bold)
        Me.Label34.Location = New System.Drawing.Point(13, 8)
        Me.Label34.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(277, 26)
        Me.Label34.TabIndex = 53
        Me.Label34.Text = "DO YOU LIKE TEST SERIES...?"
        '
        'Button3
        '
        Me.Button3.BackgroundImage = My.Resources.Resources.FSFge
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button3.Location = New System.Drawing.Point(96, 48)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(172, 29)
        Me.Button3.TabIndex = 22
        Me.Button3.Text = "GET FULL VERSION"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox7.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox7.BackgroundImage = My.Resources.Resources.VCD
        Me.GroupBox7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBox7.Controls.Add(Me.Label38)
        Me.GroupBox7.Controls.Add(Me.PictureBox6)
        Me.GroupBox7.Controls.Add(Me.Label35)
        Me.GroupBox7.Controls.Add(Me.lblAnsStatus)
        Me.GroupBox7.Controls.Add(Me.Label36)
        Me.GroupBox7.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.GroupBox7.Location = New System.Drawing.Point(1, 411)
        Me.GroupBox7.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox7.Size = New System.Drawing.Size(814, 98)
        Me.GroupBox7.TabIndex = 75
        Me.GroupBox7.TabStop = False
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Verdana", 10.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(23, 51)
        Me.Label38.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(74, 18)
        Me.Label38.TabIndex = 5
        Me.Label38.Text = "Label25"
        '
        'PictureBox6
        '
        Me.PictureBox6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox6.Image = My.Resources.Resources.EFGbe
        Me.PictureBox6.Location = New System.Drawing.Point(642, 39)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(100, 50)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 4
        Me.PictureBox6.TabStop = False
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Verdana", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(211, 17)
        Me.Label35.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(84, 20)
        Me.Label35.TabIndex = 3
        Me.Label35.Text = "Label25"
        '
        'lblAnsStatus
        '
        Me.lblAnsStatus.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblAnsStatus.AutoSize = True
        Me.lblAnsStatus.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnsStatus.Location = New System.Drawing.Point(470, 58)
        Me.lblAnsStatus.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblAnsStatus.Name = "lblAnsStatus"
        Me.lblAnsStatus.Size = New System.Drawing.Size(167, 23)
        Me.lblAnsStatus.TabIndex = 1
        Me.lblAnsStatus.Text = "Not attempted"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Arial Narrow", 12.0!)
        Me.Label36.ForeColor = System.Drawing.Color.Gold
        Me.Label36.Location = New System.Drawing.Point(11, 17)
        Me.Label36.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(199, 20)
        Me.Label36.TabIndex = 0
        Me.Label36.Text = "Your answer for this question is "
        '
        'VCFSTableAdapter
        '
        Me.VCFSTableAdapter.ClearBeforeFill = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label1.Location = New System.Drawing.Point(195, 450)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(458, 22)
        Me.Label1.TabIndex = 137
        Me.Label1.Text = "Solution for the test paper is loading. Please wait........"
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'LatestPaperKey
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(818, 509)
        Me.Controls.Add(Me.Panel11)
        Me.Controls.Add(Me.Panel16)
        Me.Name = "LatestPaperKey"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "OnlineGPATSoft"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.BOCDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CVSVKDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AWTGG25nkvbfBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BwowtBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FvhjbfhBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        CType(Me.VCFSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel16.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        CType(Me.pbxFig, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.pbxS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxQ, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox9.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        CType(Me.BwtPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BwntnPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BdjvdsPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BevvePictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
