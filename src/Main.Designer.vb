<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main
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
        Dim Cnelfcveo516dLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.AWTGG25nkvbfBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CVSVKDataSet = New OnlineGPATSoft.CVSVKDataSet()
        Me.AWTGG25nkvbfTableAdapter = New OnlineGPATSoft.CVSVKDataSetTableAdapters.AWTGG25nkvbfTableAdapter()
        Me.BwowtBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BwowtTableAdapter = New OnlineGPATSoft.CVSVKDataSetTableAdapters.bwowtTableAdapter()
        Me.TableAdapterManager = New OnlineGPATSoft.CVSVKDataSetTableAdapters.TableAdapterManager()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.Vwh18tgTextBox = New System.Windows.Forms.TextBox()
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
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Cnelfcveo516dTextBox = New System.Windows.Forms.TextBox()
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
        Cnelfcveo516dLabel = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AWTGG25nkvbfBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CVSVKDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BwowtBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.BwtPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BwntnPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BdjvdsPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BevvePictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Vwh18tgLabel
        '
        Vwh18tgLabel.AutoSize = True
        Vwh18tgLabel.Location = New System.Drawing.Point(193, 43)
        Vwh18tgLabel.Name = "Vwh18tgLabel"
        Vwh18tgLabel.Size = New System.Drawing.Size(51, 13)
        Vwh18tgLabel.TabIndex = 1
        Vwh18tgLabel.Text = "vwh18tg:"
        '
        'BwnpwnLabel
        '
        BwnpwnLabel.AutoSize = True
        BwnpwnLabel.Location = New System.Drawing.Point(193, 69)
        BwnpwnLabel.Name = "BwnpwnLabel"
        BwnpwnLabel.Size = New System.Drawing.Size(50, 13)
        BwnpwnLabel.TabIndex = 3
        BwnpwnLabel.Text = "bwnpwn:"
        '
        'Bwbt165dLabel
        '
        Bwbt165dLabel.AutoSize = True
        Bwbt165dLabel.Location = New System.Drawing.Point(193, 95)
        Bwbt165dLabel.Name = "Bwbt165dLabel"
        Bwbt165dLabel.Size = New System.Drawing.Size(57, 13)
        Bwbt165dLabel.TabIndex = 5
        Bwbt165dLabel.Text = "bwbt165d:"
        '
        'GogwiLabel
        '
        GogwiLabel.AutoSize = True
        GogwiLabel.Location = New System.Drawing.Point(193, 121)
        GogwiLabel.Name = "GogwiLabel"
        GogwiLabel.Size = New System.Drawing.Size(38, 13)
        GogwiLabel.TabIndex = 7
        GogwiLabel.Text = "gogwi:"
        '
        'Vadvog36eLabel
        '
        Vadvog36eLabel.AutoSize = True
        Vadvog36eLabel.Location = New System.Drawing.Point(193, 147)
        Vadvog36eLabel.Name = "Vadvog36eLabel"
        Vadvog36eLabel.Size = New System.Drawing.Size(64, 13)
        Vadvog36eLabel.TabIndex = 9
        Vadvog36eLabel.Text = "vadvog36e:"
        '
        'ProductNameLabel
        '
        ProductNameLabel.AutoSize = True
        ProductNameLabel.Location = New System.Drawing.Point(193, 173)
        ProductNameLabel.Name = "ProductNameLabel"
        ProductNameLabel.Size = New System.Drawing.Size(78, 13)
        ProductNameLabel.TabIndex = 11
        ProductNameLabel.Text = "Product Name:"
        '
        'JdhbdfjgdLabel
        '
        JdhbdfjgdLabel.AutoSize = True
        JdhbdfjgdLabel.Location = New System.Drawing.Point(193, 199)
        JdhbdfjgdLabel.Name = "JdhbdfjgdLabel"
        JdhbdfjgdLabel.Size = New System.Drawing.Size(53, 13)
        JdhbdfjgdLabel.TabIndex = 13
        JdhbdfjgdLabel.Text = "jdhbdfjgd:"
        '
        'DCTsdwgiLabel
        '
        DCTsdwgiLabel.AutoSize = True
        DCTsdwgiLabel.Location = New System.Drawing.Point(193, 225)
        DCTsdwgiLabel.Name = "DCTsdwgiLabel"
        DCTsdwgiLabel.Size = New System.Drawing.Size(59, 13)
        DCTsdwgiLabel.TabIndex = 15
        DCTsdwgiLabel.Text = "DCTsdwgi:"
        '
        'FefvcvLabel
        '
        FefvcvLabel.AutoSize = True
        FefvcvLabel.Location = New System.Drawing.Point(193, 251)
        FefvcvLabel.Name = "FefvcvLabel"
        FefvcvLabel.Size = New System.Drawing.Size(40, 13)
        FefvcvLabel.TabIndex = 17
        FefvcvLabel.Text = "fefvcv:"
        '
        'EgvfdLabel
        '
        EgvfdLabel.AutoSize = True
        EgvfdLabel.Location = New System.Drawing.Point(193, 277)
        EgvfdLabel.Name = "EgvfdLabel"
        EgvfdLabel.Size = New System.Drawing.Size(37, 13)
        EgvfdLabel.TabIndex = 19
        EgvfdLabel.Text = "egvfd:"
        '
        'TbevfdLabel
        '
        TbevfdLabel.AutoSize = True
        TbevfdLabel.Location = New System.Drawing.Point(193, 303)
        TbevfdLabel.Name = "TbevfdLabel"
        TbevfdLabel.Size = New System.Drawing.Size(40, 13)
        TbevfdLabel.TabIndex = 21
        TbevfdLabel.Text = "tbevfd:"
        '
        'EgfvdsLabel
        '
        EgfvdsLabel.AutoSize = True
        EgfvdsLabel.Location = New System.Drawing.Point(193, 329)
        EgfvdsLabel.Name = "EgfvdsLabel"
        EgfvdsLabel.Size = New System.Drawing.Size(42, 13)
        EgfvdsLabel.TabIndex = 23
        EgfvdsLabel.Text = "egfvds:"
        '
        'BgehbcLabel
        '
        BgehbcLabel.AutoSize = True
        BgehbcLabel.Location = New System.Drawing.Point(193, 355)
        BgehbcLabel.Name = "BgehbcLabel"
        BgehbcLabel.Size = New System.Drawing.Size(46, 13)
        BgehbcLabel.TabIndex = 25
        BgehbcLabel.Text = "bgehbc:"
        '
        'TjhhjffbfdbLabel
        '
        TjhhjffbfdbLabel.AutoSize = True
        TjhhjffbfdbLabel.Location = New System.Drawing.Point(193, 381)
        TjhhjffbfdbLabel.Name = "TjhhjffbfdbLabel"
        TjhhjffbfdbLabel.Size = New System.Drawing.Size(56, 13)
        TjhhjffbfdbLabel.TabIndex = 27
        TjhhjffbfdbLabel.Text = "tjhhjffbfdb:"
        '
        'VCVDsLabel
        '
        VCVDsLabel.AutoSize = True
        VCVDsLabel.Location = New System.Drawing.Point(193, 407)
        VCVDsLabel.Name = "VCVDsLabel"
        VCVDsLabel.Size = New System.Drawing.Size(44, 13)
        VCVDsLabel.TabIndex = 29
        VCVDsLabel.Text = "VCVDs:"
        '
        'VfvevgeLabel
        '
        VfvevgeLabel.AutoSize = True
        VfvevgeLabel.Location = New System.Drawing.Point(193, 433)
        VfvevgeLabel.Name = "VfvevgeLabel"
        VfvevgeLabel.Size = New System.Drawing.Size(49, 13)
        VfvevgeLabel.TabIndex = 31
        VfvevgeLabel.Text = "vfvevge:"
        '
        'ThbfdvLabel
        '
        ThbfdvLabel.AutoSize = True
        ThbfdvLabel.Location = New System.Drawing.Point(193, 459)
        ThbfdvLabel.Name = "ThbfdvLabel"
        ThbfdvLabel.Size = New System.Drawing.Size(40, 13)
        ThbfdvLabel.TabIndex = 33
        ThbfdvLabel.Text = "thbfdv:"
        '
        'NetwbLabel
        '
        NetwbLabel.AutoSize = True
        NetwbLabel.Location = New System.Drawing.Point(193, 485)
        NetwbLabel.Name = "NetwbLabel"
        NetwbLabel.Size = New System.Drawing.Size(39, 13)
        NetwbLabel.TabIndex = 35
        NetwbLabel.Text = "netwb:"
        '
        'BwtLabel
        '
        BwtLabel.AutoSize = True
        BwtLabel.Location = New System.Drawing.Point(193, 508)
        BwtLabel.Name = "BwtLabel"
        BwtLabel.Size = New System.Drawing.Size(27, 13)
        BwtLabel.TabIndex = 37
        BwtLabel.Text = "bwt:"
        '
        'BwntnLabel
        '
        BwntnLabel.AutoSize = True
        BwntnLabel.Location = New System.Drawing.Point(193, 564)
        BwntnLabel.Name = "BwntnLabel"
        BwntnLabel.Size = New System.Drawing.Size(39, 13)
        BwntnLabel.TabIndex = 39
        BwntnLabel.Text = "bwntn:"
        '
        'FFDfLabel
        '
        FFDfLabel.AutoSize = True
        FFDfLabel.Location = New System.Drawing.Point(193, 623)
        FFDfLabel.Name = "FFDfLabel"
        FFDfLabel.Size = New System.Drawing.Size(33, 13)
        FFDfLabel.TabIndex = 41
        FFDfLabel.Text = "FFDf:"
        '
        'FftiLabel
        '
        FftiLabel.AutoSize = True
        FftiLabel.Location = New System.Drawing.Point(193, 649)
        FftiLabel.Name = "FftiLabel"
        FftiLabel.Size = New System.Drawing.Size(21, 13)
        FftiLabel.TabIndex = 43
        FftiLabel.Text = "ffti:"
        '
        'HnowithLabel
        '
        HnowithLabel.AutoSize = True
        HnowithLabel.Location = New System.Drawing.Point(193, 675)
        HnowithLabel.Name = "HnowithLabel"
        HnowithLabel.Size = New System.Drawing.Size(47, 13)
        HnowithLabel.TabIndex = 45
        HnowithLabel.Text = "hnowith:"
        '
        'FghshLabel
        '
        FghshLabel.AutoSize = True
        FghshLabel.Location = New System.Drawing.Point(193, 701)
        FghshLabel.Name = "FghshLabel"
        FghshLabel.Size = New System.Drawing.Size(36, 13)
        FghshLabel.TabIndex = 47
        FghshLabel.Text = "fghsh:"
        '
        'BfvbdjLabel
        '
        BfvbdjLabel.AutoSize = True
        BfvbdjLabel.Location = New System.Drawing.Point(193, 727)
        BfvbdjLabel.Name = "BfvbdjLabel"
        BfvbdjLabel.Size = New System.Drawing.Size(39, 13)
        BfvbdjLabel.TabIndex = 49
        BfvbdjLabel.Text = "bfvbdj:"
        '
        'DsdjvbLabel
        '
        DsdjvbLabel.AutoSize = True
        DsdjvbLabel.Location = New System.Drawing.Point(193, 753)
        DsdjvbLabel.Name = "DsdjvbLabel"
        DsdjvbLabel.Size = New System.Drawing.Size(41, 13)
        DsdjvbLabel.TabIndex = 51
        DsdjvbLabel.Text = "dsdjvb:"
        '
        'EkgbjebLabel
        '
        EkgbjebLabel.AutoSize = True
        EkgbjebLabel.Location = New System.Drawing.Point(193, 779)
        EkgbjebLabel.Name = "EkgbjebLabel"
        EkgbjebLabel.Size = New System.Drawing.Size(48, 13)
        EkgbjebLabel.TabIndex = 53
        EkgbjebLabel.Text = "ekgbjeb:"
        '
        'BdjvdsLabel
        '
        BdjvdsLabel.AutoSize = True
        BdjvdsLabel.Location = New System.Drawing.Point(193, 802)
        BdjvdsLabel.Name = "BdjvdsLabel"
        BdjvdsLabel.Size = New System.Drawing.Size(41, 13)
        BdjvdsLabel.TabIndex = 55
        BdjvdsLabel.Text = "bdjvds:"
        '
        'BevveLabel
        '
        BevveLabel.AutoSize = True
        BevveLabel.Location = New System.Drawing.Point(193, 858)
        BevveLabel.Name = "BevveLabel"
        BevveLabel.Size = New System.Drawing.Size(40, 13)
        BevveLabel.TabIndex = 57
        BevveLabel.Text = "bevve:"
        '
        'VFvvefewLabel
        '
        VFvvefewLabel.AutoSize = True
        VFvvefewLabel.Location = New System.Drawing.Point(193, 917)
        VFvvefewLabel.Name = "VFvvefewLabel"
        VFvvefewLabel.Size = New System.Drawing.Size(58, 13)
        VFvvefewLabel.TabIndex = 59
        VFvvefewLabel.Text = "VFvvefew:"
        '
        'Cnelfcveo516dLabel
        '
        Cnelfcveo516dLabel.AutoSize = True
        Cnelfcveo516dLabel.Location = New System.Drawing.Point(140, 58)
        Cnelfcveo516dLabel.Name = "Cnelfcveo516dLabel"
        Cnelfcveo516dLabel.Size = New System.Drawing.Size(81, 13)
        Cnelfcveo516dLabel.TabIndex = 27
        Cnelfcveo516dLabel.Text = "cnelfcveo516d:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.GroupBox1.Controls.Add(Me.PictureBox1)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.ComboBox1)
        Me.GroupBox1.Location = New System.Drawing.Point(-1, 71)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(686, 688)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.Image = My.Resources.Resources.TADve
        Me.PictureBox1.Location = New System.Drawing.Point(0, 6)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(796, 663)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Gold
        Me.Label1.Location = New System.Drawing.Point(206, 37)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(155, 16)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "Select the Mock test"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(556, 33)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.TextBox1.TabIndex = 19
        '
        'ComboBox1
        '
        Me.ComboBox1.DisplayMember = "MockTestName"
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(387, 32)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(174, 21)
        Me.ComboBox1.TabIndex = 0
        Me.ComboBox1.ValueMember = "MockTestName"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Yellow
        Me.Label2.Location = New System.Drawing.Point(21, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(688, 24)
        Me.Label2.TabIndex = 22
        Me.Label2.Text = "ALLEZO’S GPAT MOCK TEST EXACTLY AS AICTE ONLINE GPAT PATTERN"
        '
        'AWTGG25nkvbfBindingSource
        '
        Me.AWTGG25nkvbfBindingSource.DataMember = "AWTGG25nkvbf"
        Me.AWTGG25nkvbfBindingSource.DataSource = Me.CVSVKDataSet
        '
        'CVSVKDataSet
        '
        Me.CVSVKDataSet.DataSetName = "CVSVKDataSet"
        Me.CVSVKDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AWTGG25nkvbfTableAdapter
        '
        Me.AWTGG25nkvbfTableAdapter.ClearBeforeFill = True
        '
        'BwowtBindingSource
        '
        Me.BwowtBindingSource.DataMember = "Dgcnsdls"
        Me.BwowtBindingSource.DataSource = Me.AWTGG25nkvbfBindingSource
        '
        'BwowtTableAdapter
        '
        Me.BwowtTableAdapter.ClearBeforeFill = True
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
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.BackgroundImage = CType(resources.GetObject("Button3.BackgroundImage"), System.Drawing.Image)
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button3.Location = New System.Drawing.Point(699, 155)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(155, 30)
        Me.Button3.TabIndex = 23
        Me.Button3.Text = "CONTINUE"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.BackgroundImage = CType(resources.GetObject("Button1.BackgroundImage"), System.Drawing.Image)
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button1.Location = New System.Drawing.Point(699, 191)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(155, 30)
        Me.Button1.TabIndex = 24
        Me.Button1.Text = "START THE EXAM"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.BackgroundImage = CType(resources.GetObject("Button2.BackgroundImage"), System.Drawing.Image)
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button2.Location = New System.Drawing.Point(699, 225)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(155, 30)
        Me.Button2.TabIndex = 25
        Me.Button2.Text = "EXIT"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = My.Resources.Resources.VCD
        Me.Panel1.Controls.Add(Me.ComboBox3)
        Me.Panel1.Controls.Add(Vwh18tgLabel)
        Me.Panel1.Controls.Add(Me.Vwh18tgTextBox)
        Me.Panel1.Controls.Add(BwnpwnLabel)
        Me.Panel1.Controls.Add(Me.BwnpwnTextBox)
        Me.Panel1.Controls.Add(Bwbt165dLabel)
        Me.Panel1.Controls.Add(Me.Bwbt165dTextBox)
        Me.Panel1.Controls.Add(GogwiLabel)
        Me.Panel1.Controls.Add(Me.GogwiTextBox)
        Me.Panel1.Controls.Add(Vadvog36eLabel)
        Me.Panel1.Controls.Add(Me.Vadvog36eTextBox)
        Me.Panel1.Controls.Add(ProductNameLabel)
        Me.Panel1.Controls.Add(Me.ProductNameTextBox)
        Me.Panel1.Controls.Add(JdhbdfjgdLabel)
        Me.Panel1.Controls.Add(Me.JdhbdfjgdTextBox)
        Me.Panel1.Controls.Add(DCTsdwgiLabel)
        Me.Panel1.Controls.Add(Me.DCTsdwgiTextBox)
        Me.Panel1.Controls.Add(FefvcvLabel)
        Me.Panel1.Controls.Add(Me.FefvcvTextBox)
        Me.Panel1.Controls.Add(EgvfdLabel)
        Me.Panel1.Controls.Add(Me.EgvfdTextBox)
        Me.Panel1.Controls.Add(TbevfdLabel)
        Me.Panel1.Controls.Add(Me.TbevfdTextBox)
        Me.Panel1.Controls.Add(EgfvdsLabel)
        Me.Panel1.Controls.Add(Me.EgfvdsTextBox)
        Me.Panel1.Controls.Add(BgehbcLabel)
        Me.Panel1.Controls.Add(Me.BgehbcTextBox)
        Me.Panel1.Controls.Add(TjhhjffbfdbLabel)
        Me.Panel1.Controls.Add(Me.TjhhjffbfdbTextBox)
        Me.Panel1.Controls.Add(VCVDsLabel)
        Me.Panel1.Controls.Add(Me.VCVDsTextBox)
        Me.Panel1.Controls.Add(VfvevgeLabel)
        Me.Panel1.Controls.Add(Me.VfvevgeTextBox)
        Me.Panel1.Controls.Add(ThbfdvLabel)
        Me.Panel1.Controls.Add(Me.ThbfdvTextBox)
        Me.Panel1.Controls.Add(NetwbLabel)
        Me.Panel1.Controls.Add(Me.NetwbTextBox)
        Me.Panel1.Controls.Add(BwtLabel)
        Me.Panel1.Controls.Add(Me.BwtPictureBox)
        Me.Panel1.Controls.Add(BwntnLabel)
        Me.Panel1.Controls.Add(Me.BwntnPictureBox)
        Me.Panel1.Controls.Add(FFDfLabel)
        Me.Panel1.Controls.Add(Me.FFDfTextBox)
        Me.Panel1.Controls.Add(FftiLabel)
        Me.Panel1.Controls.Add(Me.FftiTextBox)
        Me.Panel1.Controls.Add(HnowithLabel)
        Me.Panel1.Controls.Add(Me.HnowithTextBox)
        Me.Panel1.Controls.Add(FghshLabel)
        Me.Panel1.Controls.Add(Me.FghshTextBox)
        Me.Panel1.Controls.Add(BfvbdjLabel)
        Me.Panel1.Controls.Add(Me.BfvbdjTextBox)
        Me.Panel1.Controls.Add(DsdjvbLabel)
        Me.Panel1.Controls.Add(Me.DsdjvbTextBox)
        Me.Panel1.Controls.Add(EkgbjebLabel)
        Me.Panel1.Controls.Add(Me.EkgbjebTextBox)
        Me.Panel1.Controls.Add(BdjvdsLabel)
        Me.Panel1.Controls.Add(Me.BdjvdsPictureBox)
        Me.Panel1.Controls.Add(BevveLabel)
        Me.Panel1.Controls.Add(Me.BevvePictureBox)
        Me.Panel1.Controls.Add(VFvvefewLabel)
        Me.Panel1.Controls.Add(Me.VFvvefewTextBox)
        Me.Panel1.Controls.Add(Me.ComboBox2)
        Me.Panel1.Location = New System.Drawing.Point(111, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(10, 10)
        Me.Panel1.TabIndex = 26
        '
        'ComboBox3
        '
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(147, 32)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(33, 21)
        Me.ComboBox3.TabIndex = 28
        '
        'Vwh18tgTextBox
        '
        Me.Vwh18tgTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "vwh18tg", True))
        Me.Vwh18tgTextBox.Location = New System.Drawing.Point(277, 40)
        Me.Vwh18tgTextBox.Name = "Vwh18tgTextBox"
        Me.Vwh18tgTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Vwh18tgTextBox.TabIndex = 2
        '
        'BwnpwnTextBox
        '
        Me.BwnpwnTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "bwnpwn", True))
        Me.BwnpwnTextBox.Location = New System.Drawing.Point(277, 66)
        Me.BwnpwnTextBox.Name = "BwnpwnTextBox"
        Me.BwnpwnTextBox.Size = New System.Drawing.Size(100, 20)
        Me.BwnpwnTextBox.TabIndex = 4
        '
        'Bwbt165dTextBox
        '
        Me.Bwbt165dTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "bwbt165d", True))
        Me.Bwbt165dTextBox.Location = New System.Drawing.Point(277, 92)
        Me.Bwbt165dTextBox.Name = "Bwbt165dTextBox"
        Me.Bwbt165dTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Bwbt165dTextBox.TabIndex = 6
        '
        'GogwiTextBox
        '
        Me.GogwiTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "gogwi", True))
        Me.GogwiTextBox.Location = New System.Drawing.Point(277, 118)
        Me.GogwiTextBox.Name = "GogwiTextBox"
        Me.GogwiTextBox.Size = New System.Drawing.Size(100, 20)
        Me.GogwiTextBox.TabIndex = 8
        '
        'Vadvog36eTextBox
        '
        Me.Vadvog36eTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "vadvog36e", True))
        Me.Vadvog36eTextBox.Location = New System.Drawing.Point(277, 144)
        Me.Vadvog36eTextBox.Name = "Vadvog36eTextBox"
        Me.Vadvog36eTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Vadvog36eTextBox.TabIndex = 10
        '
        'ProductNameTextBox
        '
        Me.ProductNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "ProductName", True))
        Me.ProductNameTextBox.Location = New System.Drawing.Point(277, 170)
        Me.ProductNameTextBox.Name = "ProductNameTextBox"
        Me.ProductNameTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ProductNameTextBox.TabIndex = 12
        '
        'JdhbdfjgdTextBox
        '
        Me.JdhbdfjgdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "jdhbdfjgd", True))
        Me.JdhbdfjgdTextBox.Location = New System.Drawing.Point(277, 196)
        Me.JdhbdfjgdTextBox.Name = "JdhbdfjgdTextBox"
        Me.JdhbdfjgdTextBox.Size = New System.Drawing.Size(100, 20)
        Me.JdhbdfjgdTextBox.TabIndex = 14
        '
        'DCTsdwgiTextBox
        '
        Me.DCTsdwgiTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "DCTsdwgi", True))
        Me.DCTsdwgiTextBox.Location = New System.Drawing.Point(277, 222)
        Me.DCTsdwgiTextBox.Name = "DCTsdwgiTextBox"
        Me.DCTsdwgiTextBox.Size = New System.Drawing.Size(100, 20)
        Me.DCTsdwgiTextBox.TabIndex = 16
        '
        'FefvcvTextBox
        '
        Me.FefvcvTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "fefvcv", True))
        Me.FefvcvTextBox.Location = New System.Drawing.Point(277, 248)
        Me.FefvcvTextBox.Name = "FefvcvTextBox"
        Me.FefvcvTextBox.Size = New System.Drawing.Size(100, 20)
        Me.FefvcvTextBox.TabIndex = 18
        '
        'EgvfdTextBox
        '
        Me.EgvfdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "egvfd", True))
        Me.EgvfdTextBox.Location = New System.Drawing.Point(277, 274)
        Me.EgvfdTextBox.Name = "EgvfdTextBox"
        Me.EgvfdTextBox.Size = New System.Drawing.Size(100, 20)
        Me.EgvfdTextBox.TabIndex = 20
        '
        'TbevfdTextBox
        '
        Me.TbevfdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "tbevfd", True))
        Me.TbevfdTextBox.Location = New System.Drawing.Point(277, 300)
        Me.TbevfdTextBox.Name = "TbevfdTextBox"
        Me.TbevfdTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TbevfdTextBox.TabIndex = 22
        '
        'EgfvdsTextBox
        '
        Me.EgfvdsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "egfvds", True))
        Me.EgfvdsTextBox.Location = New System.Drawing.Point(277, 326)
        Me.EgfvdsTextBox.Name = "EgfvdsTextBox"
        Me.EgfvdsTextBox.Size = New System.Drawing.Size(100, 20)
        Me.EgfvdsTextBox.TabIndex = 24
        '
        'BgehbcTextBox
        '
        Me.BgehbcTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "bgehbc", True))
        Me.BgehbcTextBox.Location = New System.Drawing.Point(277, 352)
        Me.BgehbcTextBox.Name = "BgehbcTextBox"
        Me.BgehbcTextBox.Size = New System.Drawing.Size(100, 20)
        Me.BgehbcTextBox.TabIndex = 26
        '
        'TjhhjffbfdbTextBox
        '
        Me.TjhhjffbfdbTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "tjhhjffbfdb", True))
        Me.TjhhjffbfdbTextBox.Location = New System.Drawing.Point(277, 378)
        Me.TjhhjffbfdbTextBox.Name = "TjhhjffbfdbTextBox"
        Me.TjhhjffbfdbTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TjhhjffbfdbTextBox.TabIndex = 28
        '
        'VCVDsTextBox
        '
        Me.VCVDsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "VCVDs", True))
        Me.VCVDsTextBox.Location = New System.Drawing.Point(277, 404)
        Me.VCVDsTextBox.Name = "VCVDsTextBox"
        Me.VCVDsTextBox.Size = New System.Drawing.Size(100, 20)
        Me.VCVDsTextBox.TabIndex = 30
        '
        'VfvevgeTextBox
        '
        Me.VfvevgeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "vfvevge", True))
        Me.VfvevgeTextBox.Location = New System.Drawing.Point(277, 430)
        Me.VfvevgeTextBox.Name = "VfvevgeTextBox"
        Me.VfvevgeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.VfvevgeTextBox.TabIndex = 32
        '
        'ThbfdvTextBox
        '
        Me.ThbfdvTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "thbfdv", True))
        Me.ThbfdvTextBox.Location = New System.Drawing.Point(277, 456)
        Me.ThbfdvTextBox.Name = "ThbfdvTextBox"
        Me.ThbfdvTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ThbfdvTextBox.TabIndex = 34
        '
        'NetwbTextBox
        '
        Me.NetwbTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "netwb", True))
        Me.NetwbTextBox.Location = New System.Drawing.Point(277, 482)
        Me.NetwbTextBox.Name = "NetwbTextBox"
        Me.NetwbTextBox.Size = New System.Drawing.Size(100, 20)
        Me.NetwbTextBox.TabIndex = 36
        '
        'BwtPictureBox
        '
        Me.BwtPictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.BwowtBindingSource, "bwt", True))
        Me.BwtPictureBox.Location = New System.Drawing.Point(277, 508)
        Me.BwtPictureBox.Name = "BwtPictureBox"
        Me.BwtPictureBox.Size = New System.Drawing.Size(100, 50)
        Me.BwtPictureBox.TabIndex = 38
        Me.BwtPictureBox.TabStop = False
        '
        'BwntnPictureBox
        '
        Me.BwntnPictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.BwowtBindingSource, "bwntn", True))
        Me.BwntnPictureBox.Location = New System.Drawing.Point(277, 564)
        Me.BwntnPictureBox.Name = "BwntnPictureBox"
        Me.BwntnPictureBox.Size = New System.Drawing.Size(100, 50)
        Me.BwntnPictureBox.TabIndex = 40
        Me.BwntnPictureBox.TabStop = False
        '
        'FFDfTextBox
        '
        Me.FFDfTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "FFDf", True))
        Me.FFDfTextBox.Location = New System.Drawing.Point(277, 620)
        Me.FFDfTextBox.Name = "FFDfTextBox"
        Me.FFDfTextBox.Size = New System.Drawing.Size(100, 20)
        Me.FFDfTextBox.TabIndex = 42
        '
        'FftiTextBox
        '
        Me.FftiTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "ffti", True))
        Me.FftiTextBox.Location = New System.Drawing.Point(277, 646)
        Me.FftiTextBox.Name = "FftiTextBox"
        Me.FftiTextBox.Size = New System.Drawing.Size(100, 20)
        Me.FftiTextBox.TabIndex = 44
        '
        'HnowithTextBox
        '
        Me.HnowithTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "hnowith", True))
        Me.HnowithTextBox.Location = New System.Drawing.Point(277, 672)
        Me.HnowithTextBox.Name = "HnowithTextBox"
        Me.HnowithTextBox.Size = New System.Drawing.Size(100, 20)
        Me.HnowithTextBox.TabIndex = 46
        '
        'FghshTextBox
        '
        Me.FghshTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "fghsh", True))
        Me.FghshTextBox.Location = New System.Drawing.Point(277, 698)
        Me.FghshTextBox.Name = "FghshTextBox"
        Me.FghshTextBox.Size = New System.Drawing.Size(100, 20)
        Me.FghshTextBox.TabIndex = 48
        '
        'BfvbdjTextBox
        '
        Me.BfvbdjTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "bfvbdj", True))
        Me.BfvbdjTextBox.Location = New System.Drawing.Point(277, 724)
        Me.BfvbdjTextBox.Name = "BfvbdjTextBox"
        Me.BfvbdjTextBox.Size = New System.Drawing.Size(100, 20)
        Me.BfvbdjTextBox.TabIndex = 50
        '
        'DsdjvbTextBox
        '
        Me.DsdjvbTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "dsdjvb", True))
        Me.DsdjvbTextBox.Location = New System.Drawing.Point(277, 750)
        Me.DsdjvbTextBox.Name = "DsdjvbTextBox"
        Me.DsdjvbTextBox.Size = New System.Drawing.Size(100, 20)
        Me.DsdjvbTextBox.TabIndex = 52
        '
        'EkgbjebTextBox
        '
        Me.EkgbjebTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "ekgbjeb", True))
        Me.EkgbjebTextBox.Location = New System.Drawing.Point(277, 776)
        Me.EkgbjebTextBox.Name = "EkgbjebTextBox"
        Me.EkgbjebTextBox.Size = New System.Drawing.Size(100, 20)
        Me.EkgbjebTextBox.TabIndex = 54
        '
        'BdjvdsPictureBox
        '
        Me.BdjvdsPictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.BwowtBindingSource, "bdjvds", True))
        Me.BdjvdsPictureBox.Location = New System.Drawing.Point(277, 802)
        Me.BdjvdsPictureBox.Name = "BdjvdsPictureBox"
        Me.BdjvdsPictureBox.Size = New System.Drawing.Size(100, 50)
        Me.BdjvdsPictureBox.TabIndex = 56
        Me.BdjvdsPictureBox.TabStop = False
        '
        'BevvePictureBox
        '
        Me.BevvePictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.BwowtBindingSource, "bevve", True))
        Me.BevvePictureBox.Location = New System.Drawing.Point(277, 858)
        Me.BevvePictureBox.Name = "BevvePictureBox"
        Me.BevvePictureBox.Size = New System.Drawing.Size(100, 50)
        Me.BevvePictureBox.TabIndex = 58
        Me.BevvePictureBox.TabStop = False
        '
        'VFvvefewTextBox
        '
        Me.VFvvefewTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "VFvvefew", True))
        Me.VFvvefewTextBox.Location = New System.Drawing.Point(277, 914)
        Me.VFvvefewTextBox.Name = "VFvvefewTextBox"
        Me.VFvvefewTextBox.Size = New System.Drawing.Size(100, 20)
        Me.VFvvefewTextBox.TabIndex = 60
        '
        'ComboBox2
        '
        Me.ComboBox2.DataSource = Me.AWTGG25nkvbfBindingSource
        Me.ComboBox2.DisplayMember = "cnelfcveo516d"
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(20, 43)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox2.TabIndex = 0
        Me.ComboBox2.ValueMember = "BAIff"
        '
        'Cnelfcveo516dTextBox
        '
        Me.Cnelfcveo516dTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AWTGG25nkvbfBindingSource, "cnelfcveo516d", True))
        Me.Cnelfcveo516dTextBox.Location = New System.Drawing.Point(788, 230)
        Me.Cnelfcveo516dTextBox.Name = "Cnelfcveo516dTextBox"
        Me.Cnelfcveo516dTextBox.Size = New System.Drawing.Size(10, 20)
        Me.Cnelfcveo516dTextBox.TabIndex = 28
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BackgroundImage = My.Resources.Resources.VCD
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(858, 742)
        Me.Controls.Add(Cnelfcveo516dLabel)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Cnelfcveo516dTextBox)
        Me.Name = "Main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Online GPAT Soft"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AWTGG25nkvbfBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CVSVKDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BwowtBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.BwtPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BwntnPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BdjvdsPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BevvePictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CVSVKDataSet As OnlineGPATSoft.CVSVKDataSet
    Friend WithEvents AWTGG25nkvbfBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AWTGG25nkvbfTableAdapter As OnlineGPATSoft.CVSVKDataSetTableAdapters.AWTGG25nkvbfTableAdapter
    Friend WithEvents BwowtBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BwowtTableAdapter As OnlineGPATSoft.CVSVKDataSetTableAdapters.bwowtTableAdapter
    Friend WithEvents TableAdapterManager As OnlineGPATSoft.CVSVKDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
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
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents Cnelfcveo516dTextBox As System.Windows.Forms.TextBox

End Class
