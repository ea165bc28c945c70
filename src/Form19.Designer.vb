<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form19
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
        Dim VFvvefewLabel As System.Windows.Forms.Label
        Dim FnoeqLabel As System.Windows.Forms.Label
        Dim Vneq36dLabel As System.Windows.Forms.Label
        Dim FqeoegLabel As System.Windows.Forms.Label
        Dim GeonvoLabel As System.Windows.Forms.Label
        Dim StdNameLabel As System.Windows.Forms.Label
        Dim ClassLabel As System.Windows.Forms.Label
        Dim EhfbfgeLabel As System.Windows.Forms.Label
        Dim Vei116egfLabel As System.Windows.Forms.Label
        Dim EnveoeLabel As System.Windows.Forms.Label
        Dim TblbmfpLabel As System.Windows.Forms.Label
        Dim GdgsdLabel As System.Windows.Forms.Label
        Dim GsgdfLabel As System.Windows.Forms.Label
        Dim DfbjbfjLabel As System.Windows.Forms.Label
        Dim IdhptepgLabel As System.Windows.Forms.Label
        Dim WtgomgwgLabel As System.Windows.Forms.Label
        Dim Efo5153gfLabel As System.Windows.Forms.Label
        Dim GebwjwLabel As System.Windows.Forms.Label
        Dim WvmgteLabel As System.Windows.Forms.Label
        Dim PasswordLabel As System.Windows.Forms.Label
        Dim UserNameLabel As System.Windows.Forms.Label
        Dim EgwgigLabel As System.Windows.Forms.Label
        Dim CDvbveLabel As System.Windows.Forms.Label
        Dim VSVhvLabel As System.Windows.Forms.Label
        Dim Cnelfcveo516dLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form19))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.IdhptepgTextBox = New System.Windows.Forms.TextBox()
        Me.FvhjbfhBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CVSVKDataSet = New OnlineGPATSoft.CVSVKDataSet()
        Me.WtgomgwgTextBox = New System.Windows.Forms.TextBox()
        Me.Efo5153gfTextBox = New System.Windows.Forms.TextBox()
        Me.GebwjwTextBox = New System.Windows.Forms.TextBox()
        Me.WvmgteTextBox = New System.Windows.Forms.TextBox()
        Me.PasswordTextBox = New System.Windows.Forms.TextBox()
        Me.UserNameTextBox = New System.Windows.Forms.TextBox()
        Me.EgwgigTextBox = New System.Windows.Forms.TextBox()
        Me.CDvbveTextBox = New System.Windows.Forms.TextBox()
        Me.VSVhvTextBox = New System.Windows.Forms.TextBox()
        Me.FnoeqTextBox = New System.Windows.Forms.TextBox()
        Me.SdbfgtBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Vneq36dTextBox = New System.Windows.Forms.TextBox()
        Me.FqeoegTextBox = New System.Windows.Forms.TextBox()
        Me.GeonvoTextBox = New System.Windows.Forms.TextBox()
        Me.StdNameTextBox = New System.Windows.Forms.TextBox()
        Me.ClassTextBox = New System.Windows.Forms.TextBox()
        Me.EhfbfgeTextBox = New System.Windows.Forms.TextBox()
        Me.Vei116egfTextBox = New System.Windows.Forms.TextBox()
        Me.EnveoeTextBox = New System.Windows.Forms.TextBox()
        Me.TblbmfpTextBox = New System.Windows.Forms.TextBox()
        Me.GdgsdTextBox = New System.Windows.Forms.TextBox()
        Me.GsgdfTextBox = New System.Windows.Forms.TextBox()
        Me.DfbjbfjTextBox = New System.Windows.Forms.TextBox()
        Me.Vwh18tgTextBox = New System.Windows.Forms.TextBox()
        Me.BwowtBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BwnpwnTextBox = New System.Windows.Forms.TextBox()
        Me.Bwbt165dTextBox = New System.Windows.Forms.TextBox()
        Me.GogwiTextBox = New System.Windows.Forms.TextBox()
        Me.Vadvog36eTextBox = New System.Windows.Forms.TextBox()
        Me.ProductNameTextBox = New System.Windows.Forms.TextBox()
        Me.JdhbdfjgdTextBox = New System.Windows.Forms.TextBox()
        Me.DCTsdwgiTextBox = New System.Windows.Forms.TextBox()
        Me.FefvcvTextBox = New System.Windows.Forms.TextBox()
        Me.EgvfdTextBox = New System.Windows.Forms.TextBox()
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
        Me.VFvvefewTextBox = New System.Windows.Forms.TextBox()
        Me.BwowtTableAdapter = New OnlineGPATSoft.CVSVKDataSetTableAdapters.bwowtTableAdapter()
        Me.TableAdapterManager = New OnlineGPATSoft.CVSVKDataSetTableAdapters.TableAdapterManager()
        Me.FvhjbfhTableAdapter = New OnlineGPATSoft.CVSVKDataSetTableAdapters.fvhjbfhTableAdapter()
        Me.SdbfgtTableAdapter = New OnlineGPATSoft.CVSVKDataSetTableAdapters.sdbfgtTableAdapter()
        Me.lblProc = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblNetMarks = New System.Windows.Forms.Label()
        Me.lblNegMarks = New System.Windows.Forms.Label()
        Me.lblPositiveMarks = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.AWTGG25nkvbfBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AWTGG25nkvbfTableAdapter = New OnlineGPATSoft.CVSVKDataSetTableAdapters.AWTGG25nkvbfTableAdapter()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Cnelfcveo516dTextBox = New System.Windows.Forms.TextBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.ComboBox7 = New System.Windows.Forms.ComboBox()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel4 = New System.Windows.Forms.Panel()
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
        VFvvefewLabel = New System.Windows.Forms.Label()
        FnoeqLabel = New System.Windows.Forms.Label()
        Vneq36dLabel = New System.Windows.Forms.Label()
        FqeoegLabel = New System.Windows.Forms.Label()
        GeonvoLabel = New System.Windows.Forms.Label()
        StdNameLabel = New System.Windows.Forms.Label()
        ClassLabel = New System.Windows.Forms.Label()
        EhfbfgeLabel = New System.Windows.Forms.Label()
        Vei116egfLabel = New System.Windows.Forms.Label()
        EnveoeLabel = New System.Windows.Forms.Label()
        TblbmfpLabel = New System.Windows.Forms.Label()
        GdgsdLabel = New System.Windows.Forms.Label()
        GsgdfLabel = New System.Windows.Forms.Label()
        DfbjbfjLabel = New System.Windows.Forms.Label()
        IdhptepgLabel = New System.Windows.Forms.Label()
        WtgomgwgLabel = New System.Windows.Forms.Label()
        Efo5153gfLabel = New System.Windows.Forms.Label()
        GebwjwLabel = New System.Windows.Forms.Label()
        WvmgteLabel = New System.Windows.Forms.Label()
        PasswordLabel = New System.Windows.Forms.Label()
        UserNameLabel = New System.Windows.Forms.Label()
        EgwgigLabel = New System.Windows.Forms.Label()
        CDvbveLabel = New System.Windows.Forms.Label()
        VSVhvLabel = New System.Windows.Forms.Label()
        Cnelfcveo516dLabel = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        CType(Me.FvhjbfhBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CVSVKDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SdbfgtBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BwowtBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BwtPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BwntnPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BdjvdsPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BevvePictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.AWTGG25nkvbfBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'Vwh18tgLabel
        '
        Vwh18tgLabel.AutoSize = True
        Vwh18tgLabel.Location = New System.Drawing.Point(42, 19)
        Vwh18tgLabel.Name = "Vwh18tgLabel"
        Vwh18tgLabel.Size = New System.Drawing.Size(51, 13)
        Vwh18tgLabel.TabIndex = 0
        Vwh18tgLabel.Text = "vwh18tg:"
        '
        'BwnpwnLabel
        '
        BwnpwnLabel.AutoSize = True
        BwnpwnLabel.Location = New System.Drawing.Point(42, 45)
        BwnpwnLabel.Name = "BwnpwnLabel"
        BwnpwnLabel.Size = New System.Drawing.Size(50, 13)
        BwnpwnLabel.TabIndex = 2
        BwnpwnLabel.Text = "bwnpwn:"
        '
        'Bwbt165dLabel
        '
        Bwbt165dLabel.AutoSize = True
        Bwbt165dLabel.Location = New System.Drawing.Point(42, 71)
        Bwbt165dLabel.Name = "Bwbt165dLabel"
        Bwbt165dLabel.Size = New System.Drawing.Size(57, 13)
        Bwbt165dLabel.TabIndex = 4
        Bwbt165dLabel.Text = "bwbt165d:"
        '
        'GogwiLabel
        '
        GogwiLabel.AutoSize = True
        GogwiLabel.Location = New System.Drawing.Point(42, 97)
        GogwiLabel.Name = "GogwiLabel"
        GogwiLabel.Size = New System.Drawing.Size(38, 13)
        GogwiLabel.TabIndex = 6
        GogwiLabel.Text = "gogwi:"
        '
        'Vadvog36eLabel
        '
        Vadvog36eLabel.AutoSize = True
        Vadvog36eLabel.Location = New System.Drawing.Point(42, 123)
        Vadvog36eLabel.Name = "Vadvog36eLabel"
        Vadvog36eLabel.Size = New System.Drawing.Size(64, 13)
        Vadvog36eLabel.TabIndex = 8
        Vadvog36eLabel.Text = "vadvog36e:"
        '
        'ProductNameLabel
        '
        ProductNameLabel.AutoSize = True
        ProductNameLabel.Location = New System.Drawing.Point(42, 149)
        ProductNameLabel.Name = "ProductNameLabel"
        ProductNameLabel.Size = New System.Drawing.Size(78, 13)
        ProductNameLabel.TabIndex = 10
        ProductNameLabel.Text = "Product Name:"
        '
        'JdhbdfjgdLabel
        '
        JdhbdfjgdLabel.AutoSize = True
        JdhbdfjgdLabel.Location = New System.Drawing.Point(42, 175)
        JdhbdfjgdLabel.Name = "JdhbdfjgdLabel"
        JdhbdfjgdLabel.Size = New System.Drawing.Size(53, 13)
        JdhbdfjgdLabel.TabIndex = 12
        JdhbdfjgdLabel.Text = "jdhbdfjgd:"
        '
        'DCTsdwgiLabel
        '
        DCTsdwgiLabel.AutoSize = True
        DCTsdwgiLabel.Location = New System.Drawing.Point(42, 201)
        DCTsdwgiLabel.Name = "DCTsdwgiLabel"
        DCTsdwgiLabel.Size = New System.Drawing.Size(59, 13)
        DCTsdwgiLabel.TabIndex = 14
        DCTsdwgiLabel.Text = "DCTsdwgi:"
        '
        'FefvcvLabel
        '
        FefvcvLabel.AutoSize = True
        FefvcvLabel.Location = New System.Drawing.Point(42, 227)
        FefvcvLabel.Name = "FefvcvLabel"
        FefvcvLabel.Size = New System.Drawing.Size(40, 13)
        FefvcvLabel.TabIndex = 16
        FefvcvLabel.Text = "fefvcv:"
        '
        'EgvfdLabel
        '
        EgvfdLabel.AutoSize = True
        EgvfdLabel.Location = New System.Drawing.Point(42, 253)
        EgvfdLabel.Name = "EgvfdLabel"
        EgvfdLabel.Size = New System.Drawing.Size(37, 13)
        EgvfdLabel.TabIndex = 18
        EgvfdLabel.Text = "egvfd:"
        '
        'TbevfdLabel
        '
        TbevfdLabel.AutoSize = True
        TbevfdLabel.Location = New System.Drawing.Point(42, 279)
        TbevfdLabel.Name = "TbevfdLabel"
        TbevfdLabel.Size = New System.Drawing.Size(40, 13)
        TbevfdLabel.TabIndex = 20
        TbevfdLabel.Text = "tbevfd:"
        '
        'EgfvdsLabel
        '
        EgfvdsLabel.AutoSize = True
        EgfvdsLabel.Location = New System.Drawing.Point(42, 305)
        EgfvdsLabel.Name = "EgfvdsLabel"
        EgfvdsLabel.Size = New System.Drawing.Size(42, 13)
        EgfvdsLabel.TabIndex = 22
        EgfvdsLabel.Text = "egfvds:"
        '
        'BgehbcLabel
        '
        BgehbcLabel.AutoSize = True
        BgehbcLabel.Location = New System.Drawing.Point(42, 331)
        BgehbcLabel.Name = "BgehbcLabel"
        BgehbcLabel.Size = New System.Drawing.Size(46, 13)
        BgehbcLabel.TabIndex = 24
        BgehbcLabel.Text = "bgehbc:"
        '
        'TjhhjffbfdbLabel
        '
        TjhhjffbfdbLabel.AutoSize = True
        TjhhjffbfdbLabel.Location = New System.Drawing.Point(42, 357)
        TjhhjffbfdbLabel.Name = "TjhhjffbfdbLabel"
        TjhhjffbfdbLabel.Size = New System.Drawing.Size(56, 13)
        TjhhjffbfdbLabel.TabIndex = 26
        TjhhjffbfdbLabel.Text = "tjhhjffbfdb:"
        '
        'VCVDsLabel
        '
        VCVDsLabel.AutoSize = True
        VCVDsLabel.Location = New System.Drawing.Point(42, 383)
        VCVDsLabel.Name = "VCVDsLabel"
        VCVDsLabel.Size = New System.Drawing.Size(44, 13)
        VCVDsLabel.TabIndex = 28
        VCVDsLabel.Text = "VCVDs:"
        '
        'VfvevgeLabel
        '
        VfvevgeLabel.AutoSize = True
        VfvevgeLabel.Location = New System.Drawing.Point(42, 409)
        VfvevgeLabel.Name = "VfvevgeLabel"
        VfvevgeLabel.Size = New System.Drawing.Size(49, 13)
        VfvevgeLabel.TabIndex = 30
        VfvevgeLabel.Text = "vfvevge:"
        '
        'ThbfdvLabel
        '
        ThbfdvLabel.AutoSize = True
        ThbfdvLabel.Location = New System.Drawing.Point(42, 435)
        ThbfdvLabel.Name = "ThbfdvLabel"
        ThbfdvLabel.Size = New System.Drawing.Size(40, 13)
        ThbfdvLabel.TabIndex = 32
        ThbfdvLabel.Text = "thbfdv:"
        '
        'NetwbLabel
        '
        NetwbLabel.AutoSize = True
        NetwbLabel.Location = New System.Drawing.Point(42, 461)
        NetwbLabel.Name = "NetwbLabel"
        NetwbLabel.Size = New System.Drawing.Size(39, 13)
        NetwbLabel.TabIndex = 34
        NetwbLabel.Text = "netwb:"
        '
        'BwtLabel
        '
        BwtLabel.AutoSize = True
        BwtLabel.Location = New System.Drawing.Point(42, 484)
        BwtLabel.Name = "BwtLabel"
        BwtLabel.Size = New System.Drawing.Size(27, 13)
        BwtLabel.TabIndex = 36
        BwtLabel.Text = "bwt:"
        '
        'BwntnLabel
        '
        BwntnLabel.AutoSize = True
        BwntnLabel.Location = New System.Drawing.Point(42, 540)
        BwntnLabel.Name = "BwntnLabel"
        BwntnLabel.Size = New System.Drawing.Size(39, 13)
        BwntnLabel.TabIndex = 38
        BwntnLabel.Text = "bwntn:"
        '
        'FFDfLabel
        '
        FFDfLabel.AutoSize = True
        FFDfLabel.Location = New System.Drawing.Point(42, 599)
        FFDfLabel.Name = "FFDfLabel"
        FFDfLabel.Size = New System.Drawing.Size(33, 13)
        FFDfLabel.TabIndex = 40
        FFDfLabel.Text = "FFDf:"
        '
        'FftiLabel
        '
        FftiLabel.AutoSize = True
        FftiLabel.Location = New System.Drawing.Point(42, 625)
        FftiLabel.Name = "FftiLabel"
        FftiLabel.Size = New System.Drawing.Size(21, 13)
        FftiLabel.TabIndex = 42
        FftiLabel.Text = "ffti:"
        '
        'HnowithLabel
        '
        HnowithLabel.AutoSize = True
        HnowithLabel.Location = New System.Drawing.Point(42, 651)
        HnowithLabel.Name = "HnowithLabel"
        HnowithLabel.Size = New System.Drawing.Size(47, 13)
        HnowithLabel.TabIndex = 44
        HnowithLabel.Text = "hnowith:"
        '
        'FghshLabel
        '
        FghshLabel.AutoSize = True
        FghshLabel.Location = New System.Drawing.Point(42, 677)
        FghshLabel.Name = "FghshLabel"
        FghshLabel.Size = New System.Drawing.Size(36, 13)
        FghshLabel.TabIndex = 46
        FghshLabel.Text = "fghsh:"
        '
        'BfvbdjLabel
        '
        BfvbdjLabel.AutoSize = True
        BfvbdjLabel.Location = New System.Drawing.Point(42, 703)
        BfvbdjLabel.Name = "BfvbdjLabel"
        BfvbdjLabel.Size = New System.Drawing.Size(39, 13)
        BfvbdjLabel.TabIndex = 48
        BfvbdjLabel.Text = "bfvbdj:"
        '
        'DsdjvbLabel
        '
        DsdjvbLabel.AutoSize = True
        DsdjvbLabel.Location = New System.Drawing.Point(42, 729)
        DsdjvbLabel.Name = "DsdjvbLabel"
        DsdjvbLabel.Size = New System.Drawing.Size(41, 13)
        DsdjvbLabel.TabIndex = 50
        DsdjvbLabel.Text = "dsdjvb:"
        '
        'EkgbjebLabel
        '
        EkgbjebLabel.AutoSize = True
        EkgbjebLabel.Location = New System.Drawing.Point(42, 755)
        EkgbjebLabel.Name = "EkgbjebLabel"
        EkgbjebLabel.Size = New System.Drawing.Size(48, 13)
        EkgbjebLabel.TabIndex = 52
        EkgbjebLabel.Text = "ekgbjeb:"
        '
        'BdjvdsLabel
        '
        BdjvdsLabel.AutoSize = True
        BdjvdsLabel.Location = New System.Drawing.Point(42, 778)
        BdjvdsLabel.Name = "BdjvdsLabel"
        BdjvdsLabel.Size = New System.Drawing.Size(41, 13)
        BdjvdsLabel.TabIndex = 54
        BdjvdsLabel.Text = "bdjvds:"
        '
        'BevveLabel
        '
        BevveLabel.AutoSize = True
        BevveLabel.Location = New System.Drawing.Point(42, 834)
        BevveLabel.Name = "BevveLabel"
        BevveLabel.Size = New System.Drawing.Size(40, 13)
        BevveLabel.TabIndex = 56
        BevveLabel.Text = "bevve:"
        '
        'VFvvefewLabel
        '
        VFvvefewLabel.AutoSize = True
        VFvvefewLabel.Location = New System.Drawing.Point(42, 893)
        VFvvefewLabel.Name = "VFvvefewLabel"
        VFvvefewLabel.Size = New System.Drawing.Size(58, 13)
        VFvvefewLabel.TabIndex = 58
        VFvvefewLabel.Text = "VFvvefew:"
        '
        'FnoeqLabel
        '
        FnoeqLabel.AutoSize = True
        FnoeqLabel.Location = New System.Drawing.Point(293, 33)
        FnoeqLabel.Name = "FnoeqLabel"
        FnoeqLabel.Size = New System.Drawing.Size(37, 13)
        FnoeqLabel.TabIndex = 60
        FnoeqLabel.Text = "fnoeq:"
        '
        'Vneq36dLabel
        '
        Vneq36dLabel.AutoSize = True
        Vneq36dLabel.Location = New System.Drawing.Point(293, 59)
        Vneq36dLabel.Name = "Vneq36dLabel"
        Vneq36dLabel.Size = New System.Drawing.Size(52, 13)
        Vneq36dLabel.TabIndex = 62
        Vneq36dLabel.Text = "vneq36d:"
        '
        'FqeoegLabel
        '
        FqeoegLabel.AutoSize = True
        FqeoegLabel.Location = New System.Drawing.Point(293, 85)
        FqeoegLabel.Name = "FqeoegLabel"
        FqeoegLabel.Size = New System.Drawing.Size(43, 13)
        FqeoegLabel.TabIndex = 64
        FqeoegLabel.Text = "fqeoeg:"
        '
        'GeonvoLabel
        '
        GeonvoLabel.AutoSize = True
        GeonvoLabel.Location = New System.Drawing.Point(293, 111)
        GeonvoLabel.Name = "GeonvoLabel"
        GeonvoLabel.Size = New System.Drawing.Size(46, 13)
        GeonvoLabel.TabIndex = 66
        GeonvoLabel.Text = "geonvo:"
        '
        'StdNameLabel
        '
        StdNameLabel.AutoSize = True
        StdNameLabel.Location = New System.Drawing.Point(293, 137)
        StdNameLabel.Name = "StdNameLabel"
        StdNameLabel.Size = New System.Drawing.Size(55, 13)
        StdNameLabel.TabIndex = 68
        StdNameLabel.Text = "std Name:"
        '
        'ClassLabel
        '
        ClassLabel.AutoSize = True
        ClassLabel.Location = New System.Drawing.Point(293, 163)
        ClassLabel.Name = "ClassLabel"
        ClassLabel.Size = New System.Drawing.Size(35, 13)
        ClassLabel.TabIndex = 70
        ClassLabel.Text = "Class:"
        '
        'EhfbfgeLabel
        '
        EhfbfgeLabel.AutoSize = True
        EhfbfgeLabel.Location = New System.Drawing.Point(293, 189)
        EhfbfgeLabel.Name = "EhfbfgeLabel"
        EhfbfgeLabel.Size = New System.Drawing.Size(46, 13)
        EhfbfgeLabel.TabIndex = 72
        EhfbfgeLabel.Text = "ehfbfge:"
        '
        'Vei116egfLabel
        '
        Vei116egfLabel.AutoSize = True
        Vei116egfLabel.Location = New System.Drawing.Point(293, 215)
        Vei116egfLabel.Name = "Vei116egfLabel"
        Vei116egfLabel.Size = New System.Drawing.Size(57, 13)
        Vei116egfLabel.TabIndex = 74
        Vei116egfLabel.Text = "vei116egf:"
        '
        'EnveoeLabel
        '
        EnveoeLabel.AutoSize = True
        EnveoeLabel.Location = New System.Drawing.Point(293, 241)
        EnveoeLabel.Name = "EnveoeLabel"
        EnveoeLabel.Size = New System.Drawing.Size(46, 13)
        EnveoeLabel.TabIndex = 76
        EnveoeLabel.Text = "enveoe:"
        '
        'TblbmfpLabel
        '
        TblbmfpLabel.AutoSize = True
        TblbmfpLabel.Location = New System.Drawing.Point(293, 267)
        TblbmfpLabel.Name = "TblbmfpLabel"
        TblbmfpLabel.Size = New System.Drawing.Size(44, 13)
        TblbmfpLabel.TabIndex = 78
        TblbmfpLabel.Text = "tblbmfp:"
        '
        'GdgsdLabel
        '
        GdgsdLabel.AutoSize = True
        GdgsdLabel.Location = New System.Drawing.Point(293, 293)
        GdgsdLabel.Name = "GdgsdLabel"
        GdgsdLabel.Size = New System.Drawing.Size(41, 13)
        GdgsdLabel.TabIndex = 80
        GdgsdLabel.Text = "Gdgsd:"
        '
        'GsgdfLabel
        '
        GsgdfLabel.AutoSize = True
        GsgdfLabel.Location = New System.Drawing.Point(293, 319)
        GsgdfLabel.Name = "GsgdfLabel"
        GsgdfLabel.Size = New System.Drawing.Size(36, 13)
        GsgdfLabel.TabIndex = 82
        GsgdfLabel.Text = "gsgdf:"
        '
        'DfbjbfjLabel
        '
        DfbjbfjLabel.AutoSize = True
        DfbjbfjLabel.Location = New System.Drawing.Point(293, 345)
        DfbjbfjLabel.Name = "DfbjbfjLabel"
        DfbjbfjLabel.Size = New System.Drawing.Size(38, 13)
        DfbjbfjLabel.TabIndex = 84
        DfbjbfjLabel.Text = "dfbjbfj:"
        '
        'IdhptepgLabel
        '
        IdhptepgLabel.AutoSize = True
        IdhptepgLabel.Location = New System.Drawing.Point(526, 35)
        IdhptepgLabel.Name = "IdhptepgLabel"
        IdhptepgLabel.Size = New System.Drawing.Size(51, 13)
        IdhptepgLabel.TabIndex = 86
        IdhptepgLabel.Text = "idhptepg:"
        '
        'WtgomgwgLabel
        '
        WtgomgwgLabel.AutoSize = True
        WtgomgwgLabel.Location = New System.Drawing.Point(526, 61)
        WtgomgwgLabel.Name = "WtgomgwgLabel"
        WtgomgwgLabel.Size = New System.Drawing.Size(61, 13)
        WtgomgwgLabel.TabIndex = 88
        WtgomgwgLabel.Text = "wtgomgwg:"
        '
        'Efo5153gfLabel
        '
        Efo5153gfLabel.AutoSize = True
        Efo5153gfLabel.Location = New System.Drawing.Point(526, 87)
        Efo5153gfLabel.Name = "Efo5153gfLabel"
        Efo5153gfLabel.Size = New System.Drawing.Size(58, 13)
        Efo5153gfLabel.TabIndex = 90
        Efo5153gfLabel.Text = "efo5153gf:"
        '
        'GebwjwLabel
        '
        GebwjwLabel.AutoSize = True
        GebwjwLabel.Location = New System.Drawing.Point(526, 113)
        GebwjwLabel.Name = "GebwjwLabel"
        GebwjwLabel.Size = New System.Drawing.Size(46, 13)
        GebwjwLabel.TabIndex = 92
        GebwjwLabel.Text = "gebwjw:"
        '
        'WvmgteLabel
        '
        WvmgteLabel.AutoSize = True
        WvmgteLabel.Location = New System.Drawing.Point(526, 139)
        WvmgteLabel.Name = "WvmgteLabel"
        WvmgteLabel.Size = New System.Drawing.Size(47, 13)
        WvmgteLabel.TabIndex = 94
        WvmgteLabel.Text = "wvmgte:"
        '
        'PasswordLabel
        '
        PasswordLabel.AutoSize = True
        PasswordLabel.Location = New System.Drawing.Point(526, 165)
        PasswordLabel.Name = "PasswordLabel"
        PasswordLabel.Size = New System.Drawing.Size(56, 13)
        PasswordLabel.TabIndex = 96
        PasswordLabel.Text = "Password:"
        '
        'UserNameLabel
        '
        UserNameLabel.AutoSize = True
        UserNameLabel.Location = New System.Drawing.Point(526, 191)
        UserNameLabel.Name = "UserNameLabel"
        UserNameLabel.Size = New System.Drawing.Size(61, 13)
        UserNameLabel.TabIndex = 98
        UserNameLabel.Text = "user Name:"
        '
        'EgwgigLabel
        '
        EgwgigLabel.AutoSize = True
        EgwgigLabel.Location = New System.Drawing.Point(526, 217)
        EgwgigLabel.Name = "EgwgigLabel"
        EgwgigLabel.Size = New System.Drawing.Size(44, 13)
        EgwgigLabel.TabIndex = 100
        EgwgigLabel.Text = "egwgig:"
        '
        'CDvbveLabel
        '
        CDvbveLabel.AutoSize = True
        CDvbveLabel.Location = New System.Drawing.Point(526, 243)
        CDvbveLabel.Name = "CDvbveLabel"
        CDvbveLabel.Size = New System.Drawing.Size(49, 13)
        CDvbveLabel.TabIndex = 102
        CDvbveLabel.Text = "CDvbve:"
        '
        'VSVhvLabel
        '
        VSVhvLabel.AutoSize = True
        VSVhvLabel.Location = New System.Drawing.Point(526, 269)
        VSVhvLabel.Name = "VSVhvLabel"
        VSVhvLabel.Size = New System.Drawing.Size(43, 13)
        VSVhvLabel.TabIndex = 104
        VSVhvLabel.Text = "VSVhv:"
        '
        'Cnelfcveo516dLabel
        '
        Cnelfcveo516dLabel.AutoSize = True
        Cnelfcveo516dLabel.Location = New System.Drawing.Point(27, 30)
        Cnelfcveo516dLabel.Name = "Cnelfcveo516dLabel"
        Cnelfcveo516dLabel.Size = New System.Drawing.Size(81, 13)
        Cnelfcveo516dLabel.TabIndex = 47
        Cnelfcveo516dLabel.Text = "cnelfcveo516d:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(IdhptepgLabel)
        Me.GroupBox1.Controls.Add(Me.IdhptepgTextBox)
        Me.GroupBox1.Controls.Add(WtgomgwgLabel)
        Me.GroupBox1.Controls.Add(Me.WtgomgwgTextBox)
        Me.GroupBox1.Controls.Add(Efo5153gfLabel)
        Me.GroupBox1.Controls.Add(Me.Efo5153gfTextBox)
        Me.GroupBox1.Controls.Add(GebwjwLabel)
        Me.GroupBox1.Controls.Add(Me.GebwjwTextBox)
        Me.GroupBox1.Controls.Add(WvmgteLabel)
        Me.GroupBox1.Controls.Add(Me.WvmgteTextBox)
        Me.GroupBox1.Controls.Add(PasswordLabel)
        Me.GroupBox1.Controls.Add(Me.PasswordTextBox)
        Me.GroupBox1.Controls.Add(UserNameLabel)
        Me.GroupBox1.Controls.Add(Me.UserNameTextBox)
        Me.GroupBox1.Controls.Add(EgwgigLabel)
        Me.GroupBox1.Controls.Add(Me.EgwgigTextBox)
        Me.GroupBox1.Controls.Add(CDvbveLabel)
        Me.GroupBox1.Controls.Add(Me.CDvbveTextBox)
        Me.GroupBox1.Controls.Add(VSVhvLabel)
        Me.GroupBox1.Controls.Add(Me.VSVhvTextBox)
        Me.GroupBox1.Controls.Add(FnoeqLabel)
        Me.GroupBox1.Controls.Add(Me.FnoeqTextBox)
        Me.GroupBox1.Controls.Add(Vneq36dLabel)
        Me.GroupBox1.Controls.Add(Me.Vneq36dTextBox)
        Me.GroupBox1.Controls.Add(FqeoegLabel)
        Me.GroupBox1.Controls.Add(Me.FqeoegTextBox)
        Me.GroupBox1.Controls.Add(GeonvoLabel)
        Me.GroupBox1.Controls.Add(Me.GeonvoTextBox)
        Me.GroupBox1.Controls.Add(StdNameLabel)
        Me.GroupBox1.Controls.Add(Me.StdNameTextBox)
        Me.GroupBox1.Controls.Add(ClassLabel)
        Me.GroupBox1.Controls.Add(Me.ClassTextBox)
        Me.GroupBox1.Controls.Add(EhfbfgeLabel)
        Me.GroupBox1.Controls.Add(Me.EhfbfgeTextBox)
        Me.GroupBox1.Controls.Add(Vei116egfLabel)
        Me.GroupBox1.Controls.Add(Me.Vei116egfTextBox)
        Me.GroupBox1.Controls.Add(EnveoeLabel)
        Me.GroupBox1.Controls.Add(Me.EnveoeTextBox)
        Me.GroupBox1.Controls.Add(TblbmfpLabel)
        Me.GroupBox1.Controls.Add(Me.TblbmfpTextBox)
        Me.GroupBox1.Controls.Add(GdgsdLabel)
        Me.GroupBox1.Controls.Add(Me.GdgsdTextBox)
        Me.GroupBox1.Controls.Add(GsgdfLabel)
        Me.GroupBox1.Controls.Add(Me.GsgdfTextBox)
        Me.GroupBox1.Controls.Add(DfbjbfjLabel)
        Me.GroupBox1.Controls.Add(Me.DfbjbfjTextBox)
        Me.GroupBox1.Controls.Add(Vwh18tgLabel)
        Me.GroupBox1.Controls.Add(Me.Vwh18tgTextBox)
        Me.GroupBox1.Controls.Add(BwnpwnLabel)
        Me.GroupBox1.Controls.Add(Me.BwnpwnTextBox)
        Me.GroupBox1.Controls.Add(Bwbt165dLabel)
        Me.GroupBox1.Controls.Add(Me.Bwbt165dTextBox)
        Me.GroupBox1.Controls.Add(GogwiLabel)
        Me.GroupBox1.Controls.Add(Me.GogwiTextBox)
        Me.GroupBox1.Controls.Add(Vadvog36eLabel)
        Me.GroupBox1.Controls.Add(Me.Vadvog36eTextBox)
        Me.GroupBox1.Controls.Add(ProductNameLabel)
        Me.GroupBox1.Controls.Add(Me.ProductNameTextBox)
        Me.GroupBox1.Controls.Add(JdhbdfjgdLabel)
        Me.GroupBox1.Controls.Add(Me.JdhbdfjgdTextBox)
        Me.GroupBox1.Controls.Add(DCTsdwgiLabel)
        Me.GroupBox1.Controls.Add(Me.DCTsdwgiTextBox)
        Me.GroupBox1.Controls.Add(FefvcvLabel)
        Me.GroupBox1.Controls.Add(Me.FefvcvTextBox)
        Me.GroupBox1.Controls.Add(EgvfdLabel)
        Me.GroupBox1.Controls.Add(Me.EgvfdTextBox)
        Me.GroupBox1.Controls.Add(TbevfdLabel)
        Me.GroupBox1.Controls.Add(Me.TbevfdTextBox)
        Me.GroupBox1.Controls.Add(EgfvdsLabel)
        Me.GroupBox1.Controls.Add(Me.EgfvdsTextBox)
        Me.GroupBox1.Controls.Add(BgehbcLabel)
        Me.GroupBox1.Controls.Add(Me.BgehbcTextBox)
        Me.GroupBox1.Controls.Add(TjhhjffbfdbLabel)
        Me.GroupBox1.Controls.Add(Me.TjhhjffbfdbTextBox)
        Me.GroupBox1.Controls.Add(VCVDsLabel)
        Me.GroupBox1.Controls.Add(Me.VCVDsTextBox)
        Me.GroupBox1.Controls.Add(VfvevgeLabel)
        Me.GroupBox1.Controls.Add(Me.VfvevgeTextBox)
        Me.GroupBox1.Controls.Add(ThbfdvLabel)
        Me.GroupBox1.Controls.Add(Me.ThbfdvTextBox)
        Me.GroupBox1.Controls.Add(NetwbLabel)
        Me.GroupBox1.Controls.Add(Me.NetwbTextBox)
        Me.GroupBox1.Controls.Add(BwtLabel)
        Me.GroupBox1.Controls.Add(Me.BwtPictureBox)
        Me.GroupBox1.Controls.Add(BwntnLabel)
        Me.GroupBox1.Controls.Add(Me.BwntnPictureBox)
        Me.GroupBox1.Controls.Add(FFDfLabel)
        Me.GroupBox1.Controls.Add(Me.FFDfTextBox)
        Me.GroupBox1.Controls.Add(FftiLabel)
        Me.GroupBox1.Controls.Add(Me.FftiTextBox)
        Me.GroupBox1.Controls.Add(HnowithLabel)
        Me.GroupBox1.Controls.Add(Me.HnowithTextBox)
        Me.GroupBox1.Controls.Add(FghshLabel)
        Me.GroupBox1.Controls.Add(Me.FghshTextBox)
        Me.GroupBox1.Controls.Add(BfvbdjLabel)
        Me.GroupBox1.Controls.Add(Me.BfvbdjTextBox)
        Me.GroupBox1.Controls.Add(DsdjvbLabel)
        Me.GroupBox1.Controls.Add(Me.DsdjvbTextBox)
        Me.GroupBox1.Controls.Add(EkgbjebLabel)
        Me.GroupBox1.Controls.Add(Me.EkgbjebTextBox)
        Me.GroupBox1.Controls.Add(BdjvdsLabel)
        Me.GroupBox1.Controls.Add(Me.BdjvdsPictureBox)
        Me.GroupBox1.Controls.Add(BevveLabel)
        Me.GroupBox1.Controls.Add(Me.BevvePictureBox)
        Me.GroupBox1.Controls.Add(VFvvefewLabel)
        Me.GroupBox1.Controls.Add(Me.VFvvefewTextBox)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 15)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(11, 10)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'IdhptepgTextBox
        '
        Me.IdhptepgTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FvhjbfhBindingSource, "idhptepg", True))
        Me.IdhptepgTextBox.Location = New System.Drawing.Point(593, 32)
        Me.IdhptepgTextBox.Name = "IdhptepgTextBox"
        Me.IdhptepgTextBox.Size = New System.Drawing.Size(100, 20)
        Me.IdhptepgTextBox.TabIndex = 87
        '
        'FvhjbfhBindingSource
        '
        Me.FvhjbfhBindingSource.DataMember = "fvhjbfh"
        Me.FvhjbfhBindingSource.DataSource = Me.CVSVKDataSet
        '
        'CVSVKDataSet
        '
        Me.CVSVKDataSet.DataSetName = "CVSVKDataSet"
        Me.CVSVKDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'WtgomgwgTextBox
        '
        Me.WtgomgwgTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FvhjbfhBindingSource, "wtgomgwg", True))
        Me.WtgomgwgTextBox.Location = New System.Drawing.Point(593, 58)
        Me.WtgomgwgTextBox.Name = "WtgomgwgTextBox"
        Me.WtgomgwgTextBox.Size = New System.Drawing.Size(100, 20)
        Me.WtgomgwgTextBox.TabIndex = 89
        '
        'Efo5153gfTextBox
        '
        Me.Efo5153gfTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FvhjbfhBindingSource, "efo5153gf", True))
        Me.Efo5153gfTextBox.Location = New System.Drawing.Point(593, 84)
        Me.Efo5153gfTextBox.Name = "Efo5153gfTextBox"
        Me.Efo5153gfTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Efo5153gfTextBox.TabIndex = 91
        '
        'GebwjwTextBox
        '
        Me.GebwjwTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FvhjbfhBindingSource, "gebwjw", True))
        Me.GebwjwTextBox.Location = New System.Drawing.Point(593, 110)
        Me.GebwjwTextBox.Name = "GebwjwTextBox"
        Me.GebwjwTextBox.Size = New System.Drawing.Size(100, 20)
        Me.GebwjwTextBox.TabIndex = 93
        '
        'WvmgteTextBox
        '
        Me.WvmgteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FvhjbfhBindingSource, "wvmgte", True))
        Me.WvmgteTextBox.Location = New System.Drawing.Point(593, 136)
        Me.WvmgteTextBox.Name = "WvmgteTextBox"
        Me.WvmgteTextBox.Size = New System.Drawing.Size(100, 20)
        Me.WvmgteTextBox.TabIndex = 95
        '
        'PasswordTextBox
        '
        Me.PasswordTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FvhjbfhBindingSource, "Password", True))
        Me.PasswordTextBox.Location = New System.Drawing.Point(593, 162)
        Me.PasswordTextBox.Name = "PasswordTextBox"
        Me.PasswordTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PasswordTextBox.TabIndex = 97
        '
        'UserNameTextBox
        '
        Me.UserNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FvhjbfhBindingSource, "userName", True))
        Me.UserNameTextBox.Location = New System.Drawing.Point(593, 188)
        Me.UserNameTextBox.Name = "UserNameTextBox"
        Me.UserNameTextBox.Size = New System.Drawing.Size(100, 20)
        Me.UserNameTextBox.TabIndex = 99
        '
        'EgwgigTextBox
        '
        Me.EgwgigTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FvhjbfhBindingSource, "egwgig", True))
        Me.EgwgigTextBox.Location = New System.Drawing.Point(593, 214)
        Me.EgwgigTextBox.Name = "EgwgigTextBox"
        Me.EgwgigTextBox.Size = New System.Drawing.Size(100, 20)
        Me.EgwgigTextBox.TabIndex = 101
        '
        'CDvbveTextBox
        '
        Me.CDvbveTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FvhjbfhBindingSource, "CDvbve", True))
        Me.CDvbveTextBox.Location = New System.Drawing.Point(593, 240)
        Me.CDvbveTextBox.Name = "CDvbveTextBox"
        Me.CDvbveTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CDvbveTextBox.TabIndex = 103
        '
        'VSVhvTextBox
        '
        Me.VSVhvTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FvhjbfhBindingSource, "VSVhv", True))
        Me.VSVhvTextBox.Location = New System.Drawing.Point(593, 266)
        Me.VSVhvTextBox.Name = "VSVhvTextBox"
        Me.VSVhvTextBox.Size = New System.Drawing.Size(100, 20)
        Me.VSVhvTextBox.TabIndex = 105
        '
        'FnoeqTextBox
        '
        Me.FnoeqTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SdbfgtBindingSource, "fnoeq", True))
        Me.FnoeqTextBox.Location = New System.Drawing.Point(356, 30)
        Me.FnoeqTextBox.Name = "FnoeqTextBox"
        Me.FnoeqTextBox.Size = New System.Drawing.Size(100, 20)
        Me.FnoeqTextBox.TabIndex = 61
        '
        'SdbfgtBindingSource
        '
        Me.SdbfgtBindingSource.DataMember = "sdbfgt"
        Me.SdbfgtBindingSource.DataSource = Me.CVSVKDataSet
        '
        'Vneq36dTextBox
        '
        Me.Vneq36dTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SdbfgtBindingSource, "vneq36d", True))
        Me.Vneq36dTextBox.Location = New System.Drawing.Point(356, 56)
        Me.Vneq36dTextBox.Name = "Vneq36dTextBox"
        Me.Vneq36dTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Vneq36dTextBox.TabIndex = 63
        '
        'FqeoegTextBox
        '
        Me.FqeoegTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SdbfgtBindingSource, "fqeoeg", True))
        Me.FqeoegTextBox.Location = New System.Drawing.Point(356, 82)
        Me.FqeoegTextBox.Name = "FqeoegTextBox"
        Me.FqeoegTextBox.Size = New System.Drawing.Size(100, 20)
        Me.FqeoegTextBox.TabIndex = 65
        '
        'GeonvoTextBox
        '
        Me.GeonvoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SdbfgtBindingSource, "geonvo", True))
        Me.GeonvoTextBox.Location = New System.Drawing.Point(356, 108)
        Me.GeonvoTextBox.Name = "GeonvoTextBox"
        Me.GeonvoTextBox.Size = New System.Drawing.Size(100, 20)
        Me.GeonvoTextBox.TabIndex = 67
        '
        'StdNameTextBox
        '
        Me.StdNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SdbfgtBindingSource, "stdName", True))
        Me.StdNameTextBox.Location = New System.Drawing.Point(356, 134)
        Me.StdNameTextBox.Name = "StdNameTextBox"
        Me.StdNameTextBox.Size = New System.Drawing.Size(100, 20)
        Me.StdNameTextBox.TabIndex = 69
        '
        'ClassTextBox
        '
        Me.ClassTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SdbfgtBindingSource, "Class", True))
        Me.ClassTextBox.Location = New System.Drawing.Point(356, 160)
        Me.ClassTextBox.Name = "ClassTextBox"
        Me.ClassTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ClassTextBox.TabIndex = 71
        '
        'EhfbfgeTextBox
        '
        Me.EhfbfgeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SdbfgtBindingSource, "ehfbfge", True))
        Me.EhfbfgeTextBox.Location = New System.Drawing.Point(356, 186)
        Me.EhfbfgeTextBox.Name = "EhfbfgeTextBox"
        Me.EhfbfgeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.EhfbfgeTextBox.TabIndex = 73
        '
        'Vei116egfTextBox
        '
        Me.Vei116egfTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SdbfgtBindingSource, "vei116egf", True))
        Me.Vei116egfTextBox.Location = New System.Drawing.Point(356, 212)
        Me.Vei116egfTextBox.Name = "Vei116egfTextBox"
        Me.Vei116egfTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Vei116egfTextBox.TabIndex = 75
        '
        'EnveoeTextBox
        '
        Me.EnveoeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SdbfgtBindingSource, "enveoe", True))
        Me.EnveoeTextBox.Location = New System.Drawing.Point(356, 238)
        Me.EnveoeTextBox.Name = "EnveoeTextBox"
        Me.EnveoeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.EnveoeTextBox.TabIndex = 77
        '
        'TblbmfpTextBox
        '
        Me.TblbmfpTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SdbfgtBindingSource, "tblbmfp", True))
        Me.TblbmfpTextBox.Location = New System.Drawing.Point(356, 264)
        Me.TblbmfpTextBox.Name = "TblbmfpTextBox"
        Me.TblbmfpTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TblbmfpTextBox.TabIndex = 79
        '
        'GdgsdTextBox
        '
        Me.GdgsdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SdbfgtBindingSource, "Gdgsd", True))
        Me.GdgsdTextBox.Location = New System.Drawing.Point(356, 290)
        Me.GdgsdTextBox.Name = "GdgsdTextBox"
        Me.GdgsdTextBox.Size = New System.Drawing.Size(100, 20)
        Me.GdgsdTextBox.TabIndex = 81
        '
        'GsgdfTextBox
        '
        Me.GsgdfTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SdbfgtBindingSource, "gsgdf", True))
        Me.GsgdfTextBox.Location = New System.Drawing.Point(356, 316)
        Me.GsgdfTextBox.Name = "GsgdfTextBox"
        Me.GsgdfTextBox.Size = New System.Drawing.Size(100, 20)
        Me.GsgdfTextBox.TabIndex = 83
        '
        'DfbjbfjTextBox
        '
        Me.DfbjbfjTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SdbfgtBindingSource, "dfbjbfj", True))
        Me.DfbjbfjTextBox.Location = New System.Drawing.Point(356, 342)
        Me.DfbjbfjTextBox.Name = "DfbjbfjTextBox"
        Me.DfbjbfjTextBox.Size = New System.Drawing.Size(100, 20)
        Me.DfbjbfjTextBox.TabIndex = 85
        '
        'Vwh18tgTextBox
        '
        Me.Vwh18tgTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "vwh18tg", True))
        Me.Vwh18tgTextBox.Location = New System.Drawing.Point(126, 16)
        Me.Vwh18tgTextBox.Name = "Vwh18tgTextBox"
        Me.Vwh18tgTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Vwh18tgTextBox.TabIndex = 1
        '
        'BwowtBindingSource
        '
        Me.BwowtBindingSource.DataMember = "bwowt"
        Me.BwowtBindingSource.DataSource = Me.CVSVKDataSet
        '
        'BwnpwnTextBox
        '
        Me.BwnpwnTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "bwnpwn", True))
        Me.BwnpwnTextBox.Location = New System.Drawing.Point(126, 42)
        Me.BwnpwnTextBox.Name = "BwnpwnTextBox"
        Me.BwnpwnTextBox.Size = New System.Drawing.Size(100, 20)
        Me.BwnpwnTextBox.TabIndex = 3
        '
        'Bwbt165dTextBox
        '
        Me.Bwbt165dTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "bwbt165d", True))
        Me.Bwbt165dTextBox.Location = New System.Drawing.Point(126, 68)
        Me.Bwbt165dTextBox.Name = "Bwbt165dTextBox"
        Me.Bwbt165dTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Bwbt165dTextBox.TabIndex = 5
        '
        'GogwiTextBox
        '
        Me.GogwiTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "gogwi", True))
        Me.GogwiTextBox.Location = New System.Drawing.Point(126, 94)
        Me.GogwiTextBox.Name = "GogwiTextBox"
        Me.GogwiTextBox.Size = New System.Drawing.Size(100, 20)
        Me.GogwiTextBox.TabIndex = 7
        '
        'Vadvog36eTextBox
        '
        Me.Vadvog36eTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "vadvog36e", True))
        Me.Vadvog36eTextBox.Location = New System.Drawing.Point(126, 120)
        Me.Vadvog36eTextBox.Name = "Vadvog36eTextBox"
        Me.Vadvog36eTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Vadvog36eTextBox.TabIndex = 9
        '
        'ProductNameTextBox
        '
        Me.ProductNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "ProductName", True))
        Me.ProductNameTextBox.Location = New System.Drawing.Point(126, 146)
        Me.ProductNameTextBox.Name = "ProductNameTextBox"
        Me.ProductNameTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ProductNameTextBox.TabIndex = 11
        '
        'JdhbdfjgdTextBox
        '
        Me.JdhbdfjgdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "jdhbdfjgd", True))
        Me.JdhbdfjgdTextBox.Location = New System.Drawing.Point(126, 172)
        Me.JdhbdfjgdTextBox.Name = "JdhbdfjgdTextBox"
        Me.JdhbdfjgdTextBox.Size = New System.Drawing.Size(100, 20)
        Me.JdhbdfjgdTextBox.TabIndex = 13
        '
        'DCTsdwgiTextBox
        '
        Me.DCTsdwgiTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "DCTsdwgi", True))
        Me.DCTsdwgiTextBox.Location = New System.Drawing.Point(126, 198)
        Me.DCTsdwgiTextBox.Name = "DCTsdwgiTextBox"
        Me.DCTsdwgiTextBox.Size = New System.Drawing.Size(100, 20)
        Me.DCTsdwgiTextBox.TabIndex = 15
        '
        'FefvcvTextBox
        '
        Me.FefvcvTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "fefvcv", True))
        Me.FefvcvTextBox.Location = New System.Drawing.Point(126, 224)
        Me.FefvcvTextBox.Name = "FefvcvTextBox"
        Me.FefvcvTextBox.Size = New System.Drawing.Size(100, 20)
        Me.FefvcvTextBox.TabIndex = 17
        '
        'EgvfdTextBox
        '
        Me.EgvfdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "egvfd", True))
        Me.EgvfdTextBox.Location = New System.Drawing.Point(126, 250)
        Me.EgvfdTextBox.Name = "EgvfdTextBox"
        Me.EgvfdTextBox.Size = New System.Drawing.Size(100, 20)
        Me.EgvfdTextBox.TabIndex = 19
        '
        'TbevfdTextBox
        '
        Me.TbevfdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "tbevfd", True))
        Me.TbevfdTextBox.Location = New System.Drawing.Point(126, 276)
        Me.TbevfdTextBox.Name = "TbevfdTextBox"
        Me.TbevfdTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TbevfdTextBox.TabIndex = 21
        '
        'EgfvdsTextBox
        '
        Me.EgfvdsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "egfvds", True))
        Me.EgfvdsTextBox.Location = New System.Drawing.Point(126, 302)
        Me.EgfvdsTextBox.Name = "EgfvdsTextBox"
        Me.EgfvdsTextBox.Size = New System.Drawing.Size(100, 20)
        Me.EgfvdsTextBox.TabIndex = 23
        '
        'BgehbcTextBox
        '
        Me.BgehbcTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "bgehbc", True))
        Me.BgehbcTextBox.Location = New System.Drawing.Point(126, 328)
        Me.BgehbcTextBox.Name = "BgehbcTextBox"
        Me.BgehbcTextBox.Size = New System.Drawing.Size(100, 20)
        Me.BgehbcTextBox.TabIndex = 25
        '
        'TjhhjffbfdbTextBox
        '
        Me.TjhhjffbfdbTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "tjhhjffbfdb", True))
        Me.TjhhjffbfdbTextBox.Location = New System.Drawing.Point(126, 354)
        Me.TjhhjffbfdbTextBox.Name = "TjhhjffbfdbTextBox"
        Me.TjhhjffbfdbTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TjhhjffbfdbTextBox.TabIndex = 27
        '
        'VCVDsTextBox
        '
        Me.VCVDsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "VCVDs", True))
        Me.VCVDsTextBox.Location = New System.Drawing.Point(126, 380)
        Me.VCVDsTextBox.Name = "VCVDsTextBox"
        Me.VCVDsTextBox.Size = New System.Drawing.Size(100, 20)
        Me.VCVDsTextBox.TabIndex = 29
        '
        'VfvevgeTextBox
        '
        Me.VfvevgeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "vfvevge", True))
        Me.VfvevgeTextBox.Location = New System.Drawing.Point(126, 406)
        Me.VfvevgeTextBox.Name = "VfvevgeTextBox"
        Me.VfvevgeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.VfvevgeTextBox.TabIndex = 31
        '
        'ThbfdvTextBox
        '
        Me.ThbfdvTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "thbfdv", True))
        Me.ThbfdvTextBox.Location = New System.Drawing.Point(126, 432)
        Me.ThbfdvTextBox.Name = "ThbfdvTextBox"
        Me.ThbfdvTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ThbfdvTextBox.TabIndex = 33
        '
        'NetwbTextBox
        '
        Me.NetwbTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "netwb", True))
        Me.NetwbTextBox.Location = New System.Drawing.Point(126, 458)
        Me.NetwbTextBox.Name = "NetwbTextBox"
        Me.NetwbTextBox.Size = New System.Drawing.Size(100, 20)
        Me.NetwbTextBox.TabIndex = 35
        '
        'BwtPictureBox
        '
        Me.BwtPictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.BwowtBindingSource, "bwt", True))
        Me.BwtPictureBox.Location = New System.Drawing.Point(126, 484)
        Me.BwtPictureBox.Name = "BwtPictureBox"
        Me.BwtPictureBox.Size = New System.Drawing.Size(100, 50)
        Me.BwtPictureBox.TabIndex = 37
        Me.BwtPictureBox.TabStop = False
        '
        'BwntnPictureBox
        '
        Me.BwntnPictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.BwowtBindingSource, "bwntn", True))
        Me.BwntnPictureBox.Location = New System.Drawing.Point(126, 540)
        Me.BwntnPictureBox.Name = "BwntnPictureBox"
        Me.BwntnPictureBox.Size = New System.Drawing.Size(100, 50)
        Me.BwntnPictureBox.TabIndex = 39
        Me.BwntnPictureBox.TabStop = False
        '
        'FFDfTextBox
        '
        Me.FFDfTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "FFDf", True))
        Me.FFDfTextBox.Location = New System.Drawing.Point(126, 596)
        Me.FFDfTextBox.Name = "FFDfTextBox"
        Me.FFDfTextBox.Size = New System.Drawing.Size(100, 20)
        Me.FFDfTextBox.TabIndex = 41
        '
        'FftiTextBox
        '
        Me.FftiTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "ffti", True))
        Me.FftiTextBox.Location = New System.Drawing.Point(126, 622)
        Me.FftiTextBox.Name = "FftiTextBox"
        Me.FftiTextBox.Size = New System.Drawing.Size(100, 20)
        Me.FftiTextBox.TabIndex = 43
        '
        'HnowithTextBox
        '
        Me.HnowithTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "hnowith", True))
        Me.HnowithTextBox.Location = New System.Drawing.Point(126, 648)
        Me.HnowithTextBox.Name = "HnowithTextBox"
        Me.HnowithTextBox.Size = New System.Drawing.Size(100, 20)
        Me.HnowithTextBox.TabIndex = 45
        '
        'FghshTextBox
        '
        Me.FghshTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "fghsh", True))
        Me.FghshTextBox.Location = New System.Drawing.Point(126, 674)
        Me.FghshTextBox.Name = "FghshTextBox"
        Me.FghshTextBox.Size = New System.Drawing.Size(100, 20)
        Me.FghshTextBox.TabIndex = 47
        '
        'BfvbdjTextBox
        '
        Me.BfvbdjTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "bfvbdj", True))
        Me.BfvbdjTextBox.Location = New System.Drawing.Point(126, 700)
        Me.BfvbdjTextBox.Name = "BfvbdjTextBox"
        Me.BfvbdjTextBox.Size = New System.Drawing.Size(100, 20)
        Me.BfvbdjTextBox.TabIndex = 49
        '
        'DsdjvbTextBox
        '
        Me.DsdjvbTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "dsdjvb", True))
        Me.DsdjvbTextBox.Location = New System.Drawing.Point(126, 726)
        Me.DsdjvbTextBox.Name = "DsdjvbTextBox"
        Me.DsdjvbTextBox.Size = New System.Drawing.Size(100, 20)
        Me.DsdjvbTextBox.TabIndex = 51
        '
        'EkgbjebTextBox
        '
        Me.EkgbjebTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "ekgbjeb", True))
        Me.EkgbjebTextBox.Location = New System.Drawing.Point(126, 752)
        Me.EkgbjebTextBox.Name = "EkgbjebTextBox"
        Me.EkgbjebTextBox.Size = New System.Drawing.Size(100, 20)
        Me.EkgbjebTextBox.TabIndex = 53
        '
        'BdjvdsPictureBox
        '
        Me.BdjvdsPictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.BwowtBindingSource, "bdjvds", True))
        Me.BdjvdsPictureBox.Location = New System.Drawing.Point(126, 778)
        Me.BdjvdsPictureBox.Name = "BdjvdsPictureBox"
        Me.BdjvdsPictureBox.Size = New System.Drawing.Size(100, 50)
        Me.BdjvdsPictureBox.TabIndex = 55
        Me.BdjvdsPictureBox.TabStop = False
        '
        'BevvePictureBox
        '
        Me.BevvePictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.BwowtBindingSource, "bevve", True))
        Me.BevvePictureBox.Location = New System.Drawing.Point(126, 834)
        Me.BevvePictureBox.Name = "BevvePictureBox"
        Me.BevvePictureBox.Size = New System.Drawing.Size(100, 50)
        Me.BevvePictureBox.TabIndex = 57
        Me.BevvePictureBox.TabStop = False
        '
        'VFvvefewTextBox
        '
        Me.VFvvefewTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "VFvvefew", True))
        Me.VFvvefewTextBox.Location = New System.Drawing.Point(126, 890)
        Me.VFvvefewTextBox.Name = "VFvvefewTextBox"
        Me.VFvvefewTextBox.Size = New System.Drawing.Size(100, 20)
        Me.VFvvefewTextBox.TabIndex = 59
        '
        'BwowtTableAdapter
        '
        Me.BwowtTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AWTGG25nkvbfTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BOCDTableAdapter = Nothing
        Me.TableAdapterManager.bwowtTableAdapter = Me.BwowtTableAdapter
        Me.TableAdapterManager.DJTooP279LKTableAdapter = Nothing
        Me.TableAdapterManager.fvhjbfhTableAdapter = Me.FvhjbfhTableAdapter
        Me.TableAdapterManager.GDggTableAdapter = Nothing
        Me.TableAdapterManager.GPT1257jwpsenTableAdapter = Nothing
        Me.TableAdapterManager.hzcviTableAdapter = Nothing
        Me.TableAdapterManager.KsWesaj99KTableAdapter = Nothing
        Me.TableAdapterManager.NOGDcgw_TableAdapter = Nothing
        Me.TableAdapterManager.OhfeiTableAdapter = Nothing
        Me.TableAdapterManager.sdbfgtTableAdapter = Me.SdbfgtTableAdapter
        Me.TableAdapterManager.SdnwqiTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = OnlineGPATSoft.CVSVKDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.VCFSTableAdapter = Nothing
        Me.TableAdapterManager.vdsjvbvTableAdapter = Nothing
        '
        'FvhjbfhTableAdapter
        '
        Me.FvhjbfhTableAdapter.ClearBeforeFill = True
        '
        'SdbfgtTableAdapter
        '
        Me.SdbfgtTableAdapter.ClearBeforeFill = True
        '
        'lblProc
        '
        Me.lblProc.AutoSize = True
        Me.lblProc.BackColor = System.Drawing.Color.Transparent
        Me.lblProc.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProc.Location = New System.Drawing.Point(223, 110)
        Me.lblProc.Name = "lblProc"
        Me.lblProc.Size = New System.Drawing.Size(293, 18)
        Me.lblProc.TabIndex = 45
        Me.lblProc.Text = "Processing. Please wait............."
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(231, 223)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(132, 20)
        Me.Label4.TabIndex = 44
        Me.Label4.Text = "Your net score  is"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(231, 188)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(181, 20)
        Me.Label3.TabIndex = 43
        Me.Label3.Text = "Your negative marks are"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(231, 151)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(174, 20)
        Me.Label2.TabIndex = 42
        Me.Label2.Text = "Your positive marks are"
        '
        'lblNetMarks
        '
        Me.lblNetMarks.AutoSize = True
        Me.lblNetMarks.BackColor = System.Drawing.Color.Transparent
        Me.lblNetMarks.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNetMarks.ForeColor = System.Drawing.Color.Gold
        Me.lblNetMarks.Location = New System.Drawing.Point(443, 223)
        Me.lblNetMarks.Name = "lblNetMarks"
        Me.lblNetMarks.Size = New System.Drawing.Size(63, 20)
        Me.lblNetMarks.TabIndex = 41
        Me.lblNetMarks.Text = "Label3"
        '
        'lblNegMarks
        '
        Me.lblNegMarks.AutoSize = True
        Me.lblNegMarks.BackColor = System.Drawing.Color.Transparent
        Me.lblNegMarks.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNegMarks.ForeColor = System.Drawing.Color.Red
        Me.lblNegMarks.Location = New System.Drawing.Point(443, 188)
        Me.lblNegMarks.Name = "lblNegMarks"
        Me.lblNegMarks.Size = New System.Drawing.Size(63, 20)
        Me.lblNegMarks.TabIndex = 40
        Me.lblNegMarks.Text = "Label2"
        '
        'lblPositiveMarks
        '
        Me.lblPositiveMarks.AutoSize = True
        Me.lblPositiveMarks.BackColor = System.Drawing.Color.Transparent
        Me.lblPositiveMarks.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPositiveMarks.ForeColor = System.Drawing.Color.LimeGreen
        Me.lblPositiveMarks.Location = New System.Drawing.Point(443, 151)
        Me.lblPositiveMarks.Name = "lblPositiveMarks"
        Me.lblPositiveMarks.Size = New System.Drawing.Size(63, 20)
        Me.lblPositiveMarks.TabIndex = 39
        Me.lblPositiveMarks.Text = "Label1"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Panel1.Controls.Add(Me.Button5)
        Me.Panel1.Controls.Add(Me.Button4)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Location = New System.Drawing.Point(1, 268)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(746, 59)
        Me.Panel1.TabIndex = 46
        '
        'Button5
        '
        Me.Button5.BackgroundImage = CType(resources.GetObject("Button5.BackgroundImage"), System.Drawing.Image)
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button5.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button5.Location = New System.Drawing.Point(375, 11)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(162, 41)
        Me.Button5.TabIndex = 44
        Me.Button5.Text = "Get Full Version"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.BackgroundImage = CType(resources.GetObject("Button4.BackgroundImage"), System.Drawing.Image)
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button4.Location = New System.Drawing.Point(543, 11)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(124, 41)
        Me.Button4.TabIndex = 43
        Me.Button4.Text = "Exit"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.BackgroundImage = CType(resources.GetObject("Button3.BackgroundImage"), System.Drawing.Image)
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button3.Location = New System.Drawing.Point(210, 11)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(159, 41)
        Me.Button3.TabIndex = 42
        Me.Button3.Text = "Click for solution"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.BackgroundImage = CType(resources.GetObject("Button2.BackgroundImage"), System.Drawing.Image)
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button2.Location = New System.Drawing.Point(80, 11)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(124, 41)
        Me.Button2.TabIndex = 41
        Me.Button2.Text = "Home"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.BackgroundImage = Global.OnlineGPATSoft.My.Resources.Resources.violetBtn
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button1.Location = New System.Drawing.Point(235, 28)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(252, 58)
        Me.Button1.TabIndex = 20
        Me.Button1.Text = "View the score card"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        Me.ComboBox1.DataSource = Me.AWTGG25nkvbfBindingSource
        Me.ComboBox1.DisplayMember = "cnelfcveo516d"
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(30, 141)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox1.TabIndex = 47
        Me.ComboBox1.ValueMember = "jbdsbsksdn"
        '
        'AWTGG25nkvbfBindingSource
        '
        Me.AWTGG25nkvbfBindingSource.DataMember = "AWTGG25nkvbf"
        Me.AWTGG25nkvbfBindingSource.DataSource = Me.CVSVKDataSet
        '
        'AWTGG25nkvbfTableAdapter
        '
        Me.AWTGG25nkvbfTableAdapter.ClearBeforeFill = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Cnelfcveo516dLabel)
        Me.Panel2.Controls.Add(Me.GroupBox1)
        Me.Panel2.Location = New System.Drawing.Point(13, 52)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(10, 10)
        Me.Panel2.TabIndex = 49
        '
        'Cnelfcveo516dTextBox
        '
        Me.Cnelfcveo516dTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AWTGG25nkvbfBindingSource, "cnelfcveo516d", True))
        Me.Cnelfcveo516dTextBox.Location = New System.Drawing.Point(43, 112)
        Me.Cnelfcveo516dTextBox.Name = "Cnelfcveo516dTextBox"
        Me.Cnelfcveo516dTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Cnelfcveo516dTextBox.TabIndex = 50
        '
        'ComboBox2
        '
        Me.ComboBox2.DataSource = Me.BwowtBindingSource
        Me.ComboBox2.DisplayMember = "vwh18tg"
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(30, 52)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox2.TabIndex = 51
        Me.ComboBox2.ValueMember = "vwh18tg"
        '
        'ComboBox7
        '
        Me.ComboBox7.DataSource = Me.AWTGG25nkvbfBindingSource
        Me.ComboBox7.DisplayMember = "cnelfcveo516d"
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Location = New System.Drawing.Point(43, 174)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox7.TabIndex = 76
        Me.ComboBox7.ValueMember = "BAIff"
        '
        'ComboBox5
        '
        Me.ComboBox5.DataSource = Me.BwowtBindingSource
        Me.ComboBox5.DisplayMember = "thbfdv"
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Location = New System.Drawing.Point(43, 19)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox5.TabIndex = 77
        Me.ComboBox5.ValueMember = "vfvevge"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Panel3.Controls.Add(Me.ComboBox5)
        Me.Panel3.Controls.Add(Me.ComboBox1)
        Me.Panel3.Controls.Add(Me.ComboBox7)
        Me.Panel3.Controls.Add(Me.ComboBox2)
        Me.Panel3.Controls.Add(Me.Cnelfcveo516dTextBox)
        Me.Panel3.Controls.Add(Me.Panel2)
        Me.Panel3.Location = New System.Drawing.Point(0, 18)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(10, 10)
        Me.Panel3.TabIndex = 78
        '
        'ComboBox3
        '
        Me.ComboBox3.DataSource = Me.AWTGG25nkvbfBindingSource
        Me.ComboBox3.DisplayMember = "BAIff"
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(43, 43)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(23, 21)
        Me.ComboBox3.TabIndex = 79
        Me.ComboBox3.ValueMember = "BAIff"
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'Panel4
        '
        Me.Panel4.BackgroundImage = Global.OnlineGPATSoft.My.Resources.Resources.VCD
        Me.Panel4.Controls.Add(Me.Panel3)
        Me.Panel4.Controls.Add(Me.ComboBox3)
        Me.Panel4.Location = New System.Drawing.Point(12, 28)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(10, 10)
        Me.Panel4.TabIndex = 81
        '
        'Form19
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackgroundImage = Global.OnlineGPATSoft.My.Resources.Resources.VCD
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(751, 331)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.lblProc)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblNetMarks)
        Me.Controls.Add(Me.lblNegMarks)
        Me.Controls.Add(Me.lblPositiveMarks)
        Me.Controls.Add(Me.Button1)
        Me.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "Form19"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "OnlineGPAT Soft"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.FvhjbfhBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CVSVKDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SdbfgtBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BwowtBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BwtPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BwntnPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BdjvdsPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BevvePictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.AWTGG25nkvbfBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CVSVKDataSet As OnlineGPATSoft.CVSVKDataSet
    Friend WithEvents BwowtBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BwowtTableAdapter As OnlineGPATSoft.CVSVKDataSetTableAdapters.bwowtTableAdapter
    Friend WithEvents TableAdapterManager As OnlineGPATSoft.CVSVKDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Vwh18tgTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BwnpwnTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Bwbt165dTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GogwiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Vadvog36eTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ProductNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents JdhbdfjgdTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DCTsdwgiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FefvcvTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EgvfdTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TbevfdTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EgfvdsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BgehbcTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TjhhjffbfdbTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VCVDsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VfvevgeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ThbfdvTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NetwbTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BwtPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents BwntnPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents FFDfTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FftiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents HnowithTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FghshTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BfvbdjTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DsdjvbTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EkgbjebTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BdjvdsPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents BevvePictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents VFvvefewTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SdbfgtTableAdapter As OnlineGPATSoft.CVSVKDataSetTableAdapters.sdbfgtTableAdapter
    Friend WithEvents SdbfgtBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FnoeqTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Vneq36dTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FqeoegTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GeonvoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StdNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ClassTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EhfbfgeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Vei116egfTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EnveoeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TblbmfpTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GdgsdTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GsgdfTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DfbjbfjTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FvhjbfhTableAdapter As OnlineGPATSoft.CVSVKDataSetTableAdapters.fvhjbfhTableAdapter
    Friend WithEvents FvhjbfhBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents IdhptepgTextBox As System.Windows.Forms.TextBox
    Friend WithEvents WtgomgwgTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Efo5153gfTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GebwjwTextBox As System.Windows.Forms.TextBox
    Friend WithEvents WvmgteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PasswordTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UserNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EgwgigTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CDvbveTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VSVhvTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents lblProc As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblNetMarks As System.Windows.Forms.Label
    Friend WithEvents lblNegMarks As System.Windows.Forms.Label
    Friend WithEvents lblPositiveMarks As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents AWTGG25nkvbfBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AWTGG25nkvbfTableAdapter As OnlineGPATSoft.CVSVKDataSetTableAdapters.AWTGG25nkvbfTableAdapter
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Cnelfcveo516dTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox7 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
End Class
