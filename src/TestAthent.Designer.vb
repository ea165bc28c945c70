<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TestAthent
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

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
        Dim DidhvidLabel As System.Windows.Forms.Label
        Dim EbbdneLabel As System.Windows.Forms.Label
        Dim VevieLabel As System.Windows.Forms.Label
        Dim BteidbjLabel As System.Windows.Forms.Label
        Dim VndoveLabel As System.Windows.Forms.Label
        Dim BaeLabel As System.Windows.Forms.Label
        Dim VbegeLabel As System.Windows.Forms.Label
        Dim NtwndfLabel As System.Windows.Forms.Label
        Dim DsvbsbgLabel As System.Windows.Forms.Label
        Dim VfvfLabel As System.Windows.Forms.Label
        Dim E3gefvLabel As System.Windows.Forms.Label
        Dim VeggvdLabel As System.Windows.Forms.Label
        Dim TehbfdvLabel As System.Windows.Forms.Label
        Dim BqetbdfLabel As System.Windows.Forms.Label
        Dim EbeqgdvLabel As System.Windows.Forms.Label
        Dim EgdvxLabel As System.Windows.Forms.Label
        Dim Dhek78bnIDLabel As System.Windows.Forms.Label
        Dim BHLIfe5nkLabel As System.Windows.Forms.Label
        Dim CategoryLabel As System.Windows.Forms.Label
        Dim CiebiTDFkrLabel As System.Windows.Forms.Label
        Dim Jlbli546khbhiLabel As System.Windows.Forms.Label
        Dim DrugNameLabel As System.Windows.Forms.Label
        Dim Bfj26elfnLabel As System.Windows.Forms.Label
        Dim Bvoof164Label As System.Windows.Forms.Label
        Dim Bfegf36Label As System.Windows.Forms.Label
        Dim DnkbgLabel As System.Windows.Forms.Label
        Dim BjdbfjdfLabel As System.Windows.Forms.Label
        Dim BfvvfhLabel As System.Windows.Forms.Label
        Dim BjcbjbfjLabel As System.Windows.Forms.Label
        Dim JdbjfbsdjfLabel As System.Windows.Forms.Label
        Dim BjvbjbfdjgLabel As System.Windows.Forms.Label
        Dim CvcdvhLabel As System.Windows.Forms.Label
        Dim BdvdshvhLabel As System.Windows.Forms.Label
        Dim GffdgfdgLabel As System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.BOCDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CVSVKDataSet = New OnlineGPATSoft.CVSVKDataSet()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.DsvbsbgTextBox = New System.Windows.Forms.TextBox()
        Me.VCFSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VfvfTextBox = New System.Windows.Forms.TextBox()
        Me.E3gefvTextBox = New System.Windows.Forms.TextBox()
        Me.VeggvdTextBox = New System.Windows.Forms.TextBox()
        Me.TehbfdvTextBox = New System.Windows.Forms.TextBox()
        Me.BqetbdfTextBox = New System.Windows.Forms.TextBox()
        Me.EbeqgdvTextBox = New System.Windows.Forms.TextBox()
        Me.EgdvxTextBox = New System.Windows.Forms.TextBox()
        Me.DidhvidTextBox = New System.Windows.Forms.TextBox()
        Me.EbbdneTextBox = New System.Windows.Forms.TextBox()
        Me.VevieTextBox = New System.Windows.Forms.TextBox()
        Me.BteidbjTextBox = New System.Windows.Forms.TextBox()
        Me.VndoveTextBox = New System.Windows.Forms.TextBox()
        Me.BaeTextBox = New System.Windows.Forms.TextBox()
        Me.VbegeTextBox = New System.Windows.Forms.TextBox()
        Me.NtwndfTextBox = New System.Windows.Forms.TextBox()
        Me.txtPK4 = New System.Windows.Forms.TextBox()
        Me.txtPK3 = New System.Windows.Forms.TextBox()
        Me.txtPK2 = New System.Windows.Forms.TextBox()
        Me.txtPK1 = New System.Windows.Forms.TextBox()
        Me.TextBox35 = New System.Windows.Forms.TextBox()
        Me.TextBox36 = New System.Windows.Forms.TextBox()
        Me.TextBox37 = New System.Windows.Forms.TextBox()
        Me.TextBox38 = New System.Windows.Forms.TextBox()
        Me.TextBox39 = New System.Windows.Forms.TextBox()
        Me.TextBox40 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox77 = New System.Windows.Forms.TextBox()
        Me.TextBox80 = New System.Windows.Forms.TextBox()
        Me.TextBox71 = New System.Windows.Forms.TextBox()
        Me.TextBox72 = New System.Windows.Forms.TextBox()
        Me.TextBox73 = New System.Windows.Forms.TextBox()
        Me.TextBox74 = New System.Windows.Forms.TextBox()
        Me.TextBox75 = New System.Windows.Forms.TextBox()
        Me.TextBox76 = New System.Windows.Forms.TextBox()
        Me.TextBox78 = New System.Windows.Forms.TextBox()
        Me.TextBox79 = New System.Windows.Forms.TextBox()
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.TextBox32 = New System.Windows.Forms.TextBox()
        Me.TextBox33 = New System.Windows.Forms.TextBox()
        Me.TextBox34 = New System.Windows.Forms.TextBox()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.TextBox61 = New System.Windows.Forms.TextBox()
        Me.TextBox62 = New System.Windows.Forms.TextBox()
        Me.TextBox63 = New System.Windows.Forms.TextBox()
        Me.TextBox64 = New System.Windows.Forms.TextBox()
        Me.TextBox65 = New System.Windows.Forms.TextBox()
        Me.TextBox66 = New System.Windows.Forms.TextBox()
        Me.TextBox67 = New System.Windows.Forms.TextBox()
        Me.TextBox68 = New System.Windows.Forms.TextBox()
        Me.TextBox69 = New System.Windows.Forms.TextBox()
        Me.TextBox70 = New System.Windows.Forms.TextBox()
        Me.TextBox57 = New System.Windows.Forms.TextBox()
        Me.TextBox60 = New System.Windows.Forms.TextBox()
        Me.TextBox51 = New System.Windows.Forms.TextBox()
        Me.TextBox52 = New System.Windows.Forms.TextBox()
        Me.TextBox53 = New System.Windows.Forms.TextBox()
        Me.TextBox54 = New System.Windows.Forms.TextBox()
        Me.TextBox55 = New System.Windows.Forms.TextBox()
        Me.TextBox56 = New System.Windows.Forms.TextBox()
        Me.TextBox58 = New System.Windows.Forms.TextBox()
        Me.TextBox59 = New System.Windows.Forms.TextBox()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.ComboBox12 = New System.Windows.Forms.ComboBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Dhek78bnIDTextBox = New System.Windows.Forms.TextBox()
        Me.GPT1257jwpsenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BHLIfe5nkTextBox = New System.Windows.Forms.TextBox()
        Me.CategoryTextBox = New System.Windows.Forms.TextBox()
        Me.CiebiTDFkrTextBox = New System.Windows.Forms.TextBox()
        Me.Jlbli546khbhiTextBox = New System.Windows.Forms.TextBox()
        Me.DrugNameTextBox = New System.Windows.Forms.TextBox()
        Me.Bfj26elfnTextBox = New System.Windows.Forms.TextBox()
        Me.Bvoof164TextBox = New System.Windows.Forms.TextBox()
        Me.Bfegf36TextBox = New System.Windows.Forms.TextBox()
        Me.DnkbgTextBox = New System.Windows.Forms.TextBox()
        Me.BjdbfjdfTextBox = New System.Windows.Forms.TextBox()
        Me.BfvvfhTextBox = New System.Windows.Forms.TextBox()
        Me.BjcbjbfjTextBox = New System.Windows.Forms.TextBox()
        Me.JdbjfbsdjfTextBox = New System.Windows.Forms.TextBox()
        Me.BjvbjbfdjgTextBox = New System.Windows.Forms.TextBox()
        Me.CvcdvhTextBox = New System.Windows.Forms.TextBox()
        Me.BdvdshvhTextBox = New System.Windows.Forms.TextBox()
        Me.GffdgfdgTextBox = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Panel28 = New System.Windows.Forms.Panel()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.txtSK3 = New System.Windows.Forms.TextBox()
        Me.txtSK2 = New System.Windows.Forms.TextBox()
        Me.txtSK1 = New System.Windows.Forms.TextBox()
        Me.txtSK4 = New System.Windows.Forms.TextBox()
        Me.txtPKM1 = New System.Windows.Forms.TextBox()
        Me.txtPKM4 = New System.Windows.Forms.TextBox()
        Me.txtPKM2 = New System.Windows.Forms.TextBox()
        Me.txtPKM3 = New System.Windows.Forms.TextBox()
        Me.BOCDTableAdapter = New OnlineGPATSoft.CVSVKDataSetTableAdapters.BOCDTableAdapter()
        Me.TableAdapterManager = New OnlineGPATSoft.CVSVKDataSetTableAdapters.TableAdapterManager()
        Me.VCFSTableAdapter = New OnlineGPATSoft.CVSVKDataSetTableAdapters.VCFSTableAdapter()
        Me.GPT1257jwpsenTableAdapter = New OnlineGPATSoft.CVSVKDataSetTableAdapters.GPT1257jwpsenTableAdapter()
        DidhvidLabel = New System.Windows.Forms.Label()
        EbbdneLabel = New System.Windows.Forms.Label()
        VevieLabel = New System.Windows.Forms.Label()
        BteidbjLabel = New System.Windows.Forms.Label()
        VndoveLabel = New System.Windows.Forms.Label()
        BaeLabel = New System.Windows.Forms.Label()
        VbegeLabel = New System.Windows.Forms.Label()
        NtwndfLabel = New System.Windows.Forms.Label()
        DsvbsbgLabel = New System.Windows.Forms.Label()
        VfvfLabel = New System.Windows.Forms.Label()
        E3gefvLabel = New System.Windows.Forms.Label()
        VeggvdLabel = New System.Windows.Forms.Label()
        TehbfdvLabel = New System.Windows.Forms.Label()
        BqetbdfLabel = New System.Windows.Forms.Label()
        EbeqgdvLabel = New System.Windows.Forms.Label()
        EgdvxLabel = New System.Windows.Forms.Label()
        Dhek78bnIDLabel = New System.Windows.Forms.Label()
        BHLIfe5nkLabel = New System.Windows.Forms.Label()
        CategoryLabel = New System.Windows.Forms.Label()
        CiebiTDFkrLabel = New System.Windows.Forms.Label()
        Jlbli546khbhiLabel = New System.Windows.Forms.Label()
        DrugNameLabel = New System.Windows.Forms.Label()
        Bfj26elfnLabel = New System.Windows.Forms.Label()
        Bvoof164Label = New System.Windows.Forms.Label()
        Bfegf36Label = New System.Windows.Forms.Label()
        DnkbgLabel = New System.Windows.Forms.Label()
        BjdbfjdfLabel = New System.Windows.Forms.Label()
        BfvvfhLabel = New System.Windows.Forms.Label()
        BjcbjbfjLabel = New System.Windows.Forms.Label()
        JdbjfbsdjfLabel = New System.Windows.Forms.Label()
        BjvbjbfdjgLabel = New System.Windows.Forms.Label()
        CvcdvhLabel = New System.Windows.Forms.Label()
        BdvdshvhLabel = New System.Windows.Forms.Label()
        GffdgfdgLabel = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        CType(Me.BOCDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CVSVKDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.VCFSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.GPT1257jwpsenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel28.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'DidhvidLabel
        '
        DidhvidLabel.AutoSize = True
        DidhvidLabel.Location = New System.Drawing.Point(26, 31)
        DidhvidLabel.Name = "DidhvidLabel"
        DidhvidLabel.Size = New System.Drawing.Size(44, 13)
        DidhvidLabel.TabIndex = 0
        DidhvidLabel.Text = "didhvid:"
        '
        'EbbdneLabel
        '
        EbbdneLabel.AutoSize = True
        EbbdneLabel.Location = New System.Drawing.Point(26, 57)
        EbbdneLabel.Name = "EbbdneLabel"
        EbbdneLabel.Size = New System.Drawing.Size(46, 13)
        EbbdneLabel.TabIndex = 2
        EbbdneLabel.Text = "ebbdne:"
        '
        'VevieLabel
        '
        VevieLabel.AutoSize = True
        VevieLabel.Location = New System.Drawing.Point(26, 83)
        VevieLabel.Name = "VevieLabel"
        VevieLabel.Size = New System.Drawing.Size(36, 13)
        VevieLabel.TabIndex = 4
        VevieLabel.Text = "vevie:"
        '
        'BteidbjLabel
        '
        BteidbjLabel.AutoSize = True
        BteidbjLabel.Location = New System.Drawing.Point(26, 109)
        BteidbjLabel.Name = "BteidbjLabel"
        BteidbjLabel.Size = New System.Drawing.Size(41, 13)
        BteidbjLabel.TabIndex = 6
        BteidbjLabel.Text = "bteidbj:"
        '
        'VndoveLabel
        '
        VndoveLabel.AutoSize = True
        VndoveLabel.Location = New System.Drawing.Point(26, 135)
        VndoveLabel.Name = "VndoveLabel"
        VndoveLabel.Size = New System.Drawing.Size(46, 13)
        VndoveLabel.TabIndex = 8
        VndoveLabel.Text = "vndove:"
        '
        'BaeLabel
        '
        BaeLabel.AutoSize = True
        BaeLabel.Location = New System.Drawing.Point(26, 161)
        BaeLabel.Name = "BaeLabel"
        BaeLabel.Size = New System.Drawing.Size(28, 13)
        BaeLabel.TabIndex = 10
        BaeLabel.Text = "bae:"
        '
        'VbegeLabel
        '
        VbegeLabel.AutoSize = True
        VbegeLabel.Location = New System.Drawing.Point(26, 187)
        VbegeLabel.Name = "VbegeLabel"
        VbegeLabel.Size = New System.Drawing.Size(40, 13)
        VbegeLabel.TabIndex = 12
        VbegeLabel.Text = "vbege:"
        '
        'NtwndfLabel
        '
        NtwndfLabel.AutoSize = True
        NtwndfLabel.Location = New System.Drawing.Point(26, 213)
        NtwndfLabel.Name = "NtwndfLabel"
        NtwndfLabel.Size = New System.Drawing.Size(42, 13)
        NtwndfLabel.TabIndex = 14
        NtwndfLabel.Text = "ntwndf:"
        '
        'DsvbsbgLabel
        '
        DsvbsbgLabel.AutoSize = True
        DsvbsbgLabel.Location = New System.Drawing.Point(273, 48)
        DsvbsbgLabel.Name = "DsvbsbgLabel"
        DsvbsbgLabel.Size = New System.Drawing.Size(50, 13)
        DsvbsbgLabel.TabIndex = 16
        DsvbsbgLabel.Text = "dsvbsbg:"
        '
        'VfvfLabel
        '
        VfvfLabel.AutoSize = True
        VfvfLabel.Location = New System.Drawing.Point(273, 74)
        VfvfLabel.Name = "VfvfLabel"
        VfvfLabel.Size = New System.Drawing.Size(28, 13)
        VfvfLabel.TabIndex = 18
        VfvfLabel.Text = "vfvf:"
        '
        'E3gefvLabel
        '
        E3gefvLabel.AutoSize = True
        E3gefvLabel.Location = New System.Drawing.Point(273, 100)
        E3gefvLabel.Name = "E3gefvLabel"
        E3gefvLabel.Size = New System.Drawing.Size(43, 13)
        E3gefvLabel.TabIndex = 20
        E3gefvLabel.Text = "e3gefv:"
        '
        'VeggvdLabel
        '
        VeggvdLabel.AutoSize = True
        VeggvdLabel.Location = New System.Drawing.Point(273, 126)
        VeggvdLabel.Name = "VeggvdLabel"
        VeggvdLabel.Size = New System.Drawing.Size(46, 13)
        VeggvdLabel.TabIndex = 22
        VeggvdLabel.Text = "veggvd:"
        '
        'TehbfdvLabel
        '
        TehbfdvLabel.AutoSize = True
        TehbfdvLabel.Location = New System.Drawing.Point(273, 152)
        TehbfdvLabel.Name = "TehbfdvLabel"
        TehbfdvLabel.Size = New System.Drawing.Size(46, 13)
        TehbfdvLabel.TabIndex = 24
        TehbfdvLabel.Text = "tehbfdv:"
        '
        'BqetbdfLabel
        '
        BqetbdfLabel.AutoSize = True
        BqetbdfLabel.Location = New System.Drawing.Point(273, 178)
        BqetbdfLabel.Name = "BqetbdfLabel"
        BqetbdfLabel.Size = New System.Drawing.Size(46, 13)
        BqetbdfLabel.TabIndex = 26
        BqetbdfLabel.Text = "bqetbdf:"
        '
        'EbeqgdvLabel
        '
        EbeqgdvLabel.AutoSize = True
        EbeqgdvLabel.Location = New System.Drawing.Point(273, 204)
        EbeqgdvLabel.Name = "EbeqgdvLabel"
        EbeqgdvLabel.Size = New System.Drawing.Size(52, 13)
        EbeqgdvLabel.TabIndex = 28
        EbeqgdvLabel.Text = "ebeqgdv:"
        '
        'EgdvxLabel
        '
        EgdvxLabel.AutoSize = True
        EgdvxLabel.Location = New System.Drawing.Point(273, 230)
        EgdvxLabel.Name = "EgdvxLabel"
        EgdvxLabel.Size = New System.Drawing.Size(39, 13)
        EgdvxLabel.TabIndex = 30
        EgdvxLabel.Text = "egdvx:"
        '
        'Dhek78bnIDLabel
        '
        Dhek78bnIDLabel.AutoSize = True
        Dhek78bnIDLabel.Location = New System.Drawing.Point(15, 17)
        Dhek78bnIDLabel.Name = "Dhek78bnIDLabel"
        Dhek78bnIDLabel.Size = New System.Drawing.Size(108, 20)
        Dhek78bnIDLabel.TabIndex = 0
        Dhek78bnIDLabel.Text = "Dhek78bn ID:"
        '
        'BHLIfe5nkLabel
        '
        BHLIfe5nkLabel.AutoSize = True
        BHLIfe5nkLabel.Location = New System.Drawing.Point(15, 49)
        BHLIfe5nkLabel.Name = "BHLIfe5nkLabel"
        BHLIfe5nkLabel.Size = New System.Drawing.Size(90, 20)
        BHLIfe5nkLabel.TabIndex = 2
        BHLIfe5nkLabel.Text = "BHLIfe5nk:"
        '
        'CategoryLabel
        '
        CategoryLabel.AutoSize = True
        CategoryLabel.Location = New System.Drawing.Point(15, 81)
        CategoryLabel.Name = "CategoryLabel"
        CategoryLabel.Size = New System.Drawing.Size(77, 20)
        CategoryLabel.TabIndex = 4
        CategoryLabel.Text = "Category:"
        '
        'CiebiTDFkrLabel
        '
        CiebiTDFkrLabel.AutoSize = True
        CiebiTDFkrLabel.Location = New System.Drawing.Point(15, 113)
        CiebiTDFkrLabel.Name = "CiebiTDFkrLabel"
        CiebiTDFkrLabel.Size = New System.Drawing.Size(93, 20)
        CiebiTDFkrLabel.TabIndex = 6
        CiebiTDFkrLabel.Text = "ciebi TDFkr:"
        '
        'Jlbli546khbhiLabel
        '
        Jlbli546khbhiLabel.AutoSize = True
        Jlbli546khbhiLabel.Location = New System.Drawing.Point(15, 145)
        Jlbli546khbhiLabel.Name = "Jlbli546khbhiLabel"
        Jlbli546khbhiLabel.Size = New System.Drawing.Size(104, 20)
        Jlbli546khbhiLabel.TabIndex = 8
        Jlbli546khbhiLabel.Text = "Jlbli546khbhi:"
        '
        'DrugNameLabel
        '
        DrugNameLabel.AutoSize = True
        DrugNameLabel.Location = New System.Drawing.Point(15, 177)
        DrugNameLabel.Name = "DrugNameLabel"
        DrugNameLabel.Size = New System.Drawing.Size(94, 20)
        DrugNameLabel.TabIndex = 10
        DrugNameLabel.Text = "Drug Name:"
        '
        'Bfj26elfnLabel
        '
        Bfj26elfnLabel.AutoSize = True
        Bfj26elfnLabel.Location = New System.Drawing.Point(15, 209)
        Bfj26elfnLabel.Name = "Bfj26elfnLabel"
        Bfj26elfnLabel.Size = New System.Drawing.Size(74, 20)
        Bfj26elfnLabel.TabIndex = 12
        Bfj26elfnLabel.Text = "bfj26elfn:"
        '
        'Bvoof164Label
        '
        Bvoof164Label.AutoSize = True
        Bvoof164Label.Location = New System.Drawing.Point(15, 241)
        Bvoof164Label.Name = "Bvoof164Label"
        Bvoof164Label.Size = New System.Drawing.Size(79, 20)
        Bvoof164Label.TabIndex = 14
        Bvoof164Label.Text = "bvoof164:"
        '
        'Bfegf36Label
        '
        Bfegf36Label.AutoSize = True
        Bfegf36Label.Location = New System.Drawing.Point(15, 273)
        Bfegf36Label.Name = "Bfegf36Label"
        Bfegf36Label.Size = New System.Drawing.Size(68, 20)
        Bfegf36Label.TabIndex = 16
        Bfegf36Label.Text = "bfegf36:"
        '
        'DnkbgLabel
        '
        DnkbgLabel.AutoSize = True
        DnkbgLabel.Location = New System.Drawing.Point(15, 305)
        DnkbgLabel.Name = "DnkbgLabel"
        DnkbgLabel.Size = New System.Drawing.Size(57, 20)
        DnkbgLabel.TabIndex = 18
        DnkbgLabel.Text = "dnkbg:"
        '
        'BjdbfjdfLabel
        '
        BjdbfjdfLabel.AutoSize = True
        BjdbfjdfLabel.Location = New System.Drawing.Point(15, 337)
        BjdbfjdfLabel.Name = "BjdbfjdfLabel"
        BjdbfjdfLabel.Size = New System.Drawing.Size(65, 20)
        BjdbfjdfLabel.TabIndex = 20
        BjdbfjdfLabel.Text = "bjdbfjdf:"
        '
        'BfvvfhLabel
        '
        BfvvfhLabel.AutoSize = True
        BfvvfhLabel.Location = New System.Drawing.Point(15, 369)
        BfvvfhLabel.Name = "BfvvfhLabel"
        BfvvfhLabel.Size = New System.Drawing.Size(55, 20)
        BfvvfhLabel.TabIndex = 22
        BfvvfhLabel.Text = "bfvvfh:"
        '
        'BjcbjbfjLabel
        '
        BjcbjbfjLabel.AutoSize = True
        BjcbjbfjLabel.Location = New System.Drawing.Point(15, 401)
        BjcbjbfjLabel.Name = "BjcbjbfjLabel"
        BjcbjbfjLabel.Size = New System.Drawing.Size(62, 20)
        BjcbjbfjLabel.TabIndex = 24
        BjcbjbfjLabel.Text = "bjcbjbfj:"
        '
        'JdbjfbsdjfLabel
        '
        JdbjfbsdjfLabel.AutoSize = True
        JdbjfbsdjfLabel.Location = New System.Drawing.Point(15, 433)
        JdbjfbsdjfLabel.Name = "JdbjfbsdjfLabel"
        JdbjfbsdjfLabel.Size = New System.Drawing.Size(76, 20)
        JdbjfbsdjfLabel.TabIndex = 26
        JdbjfbsdjfLabel.Text = "jdbjfbsdjf:"
        '
        'BjvbjbfdjgLabel
        '
        BjvbjbfdjgLabel.AutoSize = True
        BjvbjbfdjgLabel.Location = New System.Drawing.Point(15, 465)
        BjvbjbfdjgLabel.Name = "BjvbjbfdjgLabel"
        BjvbjbfdjgLabel.Size = New System.Drawing.Size(79, 20)
        BjvbjbfdjgLabel.TabIndex = 28
        BjvbjbfdjgLabel.Text = "bjvbjbfdjg:"
        '
        'CvcdvhLabel
        '
        CvcdvhLabel.AutoSize = True
        CvcdvhLabel.Location = New System.Drawing.Point(15, 497)
        CvcdvhLabel.Name = "CvcdvhLabel"
        CvcdvhLabel.Size = New System.Drawing.Size(61, 20)
        CvcdvhLabel.TabIndex = 30
        CvcdvhLabel.Text = "cvcdvh:"
        '
        'BdvdshvhLabel
        '
        BdvdshvhLabel.AutoSize = True
        BdvdshvhLabel.Location = New System.Drawing.Point(15, 529)
        BdvdshvhLabel.Name = "BdvdshvhLabel"
        BdvdshvhLabel.Size = New System.Drawing.Size(80, 20)
        BdvdshvhLabel.TabIndex = 32
        BdvdshvhLabel.Text = "bdvdshvh:"
        '
        'GffdgfdgLabel
        '
        GffdgfdgLabel.AutoSize = True
        GffdgfdgLabel.Location = New System.Drawing.Point(15, 561)
        GffdgfdgLabel.Name = "GffdgfdgLabel"
        GffdgfdgLabel.Size = New System.Drawing.Size(73, 20)
        GffdgfdgLabel.TabIndex = 34
        GffdgfdgLabel.Text = "gffdgfdg:"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.ComboBox3)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.txtPK4)
        Me.Panel1.Controls.Add(Me.txtPK3)
        Me.Panel1.Controls.Add(Me.txtPK2)
        Me.Panel1.Controls.Add(Me.txtPK1)
        Me.Panel1.Controls.Add(Me.TextBox35)
        Me.Panel1.Controls.Add(Me.TextBox36)
        Me.Panel1.Controls.Add(Me.TextBox37)
        Me.Panel1.Controls.Add(Me.TextBox38)
        Me.Panel1.Controls.Add(Me.TextBox39)
        Me.Panel1.Controls.Add(Me.TextBox40)
        Me.Panel1.Controls.Add(Me.TextBox1)
        Me.Panel1.Controls.Add(Me.TextBox2)
        Me.Panel1.Controls.Add(Me.TextBox3)
        Me.Panel1.Controls.Add(Me.TextBox6)
        Me.Panel1.Controls.Add(Me.TextBox5)
        Me.Panel1.Controls.Add(Me.TextBox4)
        Me.Panel1.Controls.Add(Me.TextBox10)
        Me.Panel1.Controls.Add(Me.TextBox9)
        Me.Panel1.Controls.Add(Me.TextBox8)
        Me.Panel1.Controls.Add(Me.TextBox7)
        Me.Panel1.Controls.Add(Me.TextBox77)
        Me.Panel1.Controls.Add(Me.TextBox80)
        Me.Panel1.Controls.Add(Me.TextBox71)
        Me.Panel1.Controls.Add(Me.TextBox72)
        Me.Panel1.Controls.Add(Me.TextBox73)
        Me.Panel1.Controls.Add(Me.TextBox74)
        Me.Panel1.Controls.Add(Me.TextBox75)
        Me.Panel1.Controls.Add(Me.TextBox76)
        Me.Panel1.Controls.Add(Me.TextBox78)
        Me.Panel1.Controls.Add(Me.TextBox79)
        Me.Panel1.Controls.Add(Me.TextBox31)
        Me.Panel1.Controls.Add(Me.TextBox32)
        Me.Panel1.Controls.Add(Me.TextBox33)
        Me.Panel1.Controls.Add(Me.TextBox34)
        Me.Panel1.Controls.Add(Me.TextBox30)
        Me.Panel1.Controls.Add(Me.TextBox27)
        Me.Panel1.Controls.Add(Me.TextBox29)
        Me.Panel1.Controls.Add(Me.TextBox28)
        Me.Panel1.Controls.Add(Me.TextBox61)
        Me.Panel1.Controls.Add(Me.TextBox62)
        Me.Panel1.Controls.Add(Me.TextBox63)
        Me.Panel1.Controls.Add(Me.TextBox64)
        Me.Panel1.Controls.Add(Me.TextBox65)
        Me.Panel1.Controls.Add(Me.TextBox66)
        Me.Panel1.Controls.Add(Me.TextBox67)
        Me.Panel1.Controls.Add(Me.TextBox68)
        Me.Panel1.Controls.Add(Me.TextBox69)
        Me.Panel1.Controls.Add(Me.TextBox70)
        Me.Panel1.Controls.Add(Me.TextBox57)
        Me.Panel1.Controls.Add(Me.TextBox60)
        Me.Panel1.Controls.Add(Me.TextBox51)
        Me.Panel1.Controls.Add(Me.TextBox52)
        Me.Panel1.Controls.Add(Me.TextBox53)
        Me.Panel1.Controls.Add(Me.TextBox54)
        Me.Panel1.Controls.Add(Me.TextBox55)
        Me.Panel1.Controls.Add(Me.TextBox56)
        Me.Panel1.Controls.Add(Me.TextBox58)
        Me.Panel1.Controls.Add(Me.TextBox59)
        Me.Panel1.Controls.Add(Me.TextBox21)
        Me.Panel1.Controls.Add(Me.TextBox22)
        Me.Panel1.Controls.Add(Me.TextBox23)
        Me.Panel1.Controls.Add(Me.TextBox24)
        Me.Panel1.Controls.Add(Me.TextBox25)
        Me.Panel1.Controls.Add(Me.TextBox26)
        Me.Panel1.Controls.Add(Me.TextBox13)
        Me.Panel1.Controls.Add(Me.TextBox14)
        Me.Panel1.Controls.Add(Me.TextBox15)
        Me.Panel1.Controls.Add(Me.TextBox16)
        Me.Panel1.Controls.Add(Me.TextBox20)
        Me.Panel1.Controls.Add(Me.TextBox17)
        Me.Panel1.Controls.Add(Me.TextBox11)
        Me.Panel1.Controls.Add(Me.TextBox19)
        Me.Panel1.Controls.Add(Me.TextBox12)
        Me.Panel1.Controls.Add(Me.TextBox18)
        Me.Panel1.Location = New System.Drawing.Point(151, 69)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(11, 10)
        Me.Panel1.TabIndex = 285
        '
        'ComboBox3
        '
        Me.ComboBox3.DataSource = Me.BOCDBindingSource
        Me.ComboBox3.DisplayMember = "ebbdne"
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(361, 188)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(205, 21)
        Me.ComboBox3.TabIndex = 283
        Me.ComboBox3.ValueMember = "bteidbj"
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
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(DsvbsbgLabel)
        Me.GroupBox1.Controls.Add(Me.DsvbsbgTextBox)
        Me.GroupBox1.Controls.Add(VfvfLabel)
        Me.GroupBox1.Controls.Add(Me.VfvfTextBox)
        Me.GroupBox1.Controls.Add(E3gefvLabel)
        Me.GroupBox1.Controls.Add(Me.E3gefvTextBox)
        Me.GroupBox1.Controls.Add(VeggvdLabel)
        Me.GroupBox1.Controls.Add(Me.VeggvdTextBox)
        Me.GroupBox1.Controls.Add(TehbfdvLabel)
        Me.GroupBox1.Controls.Add(Me.TehbfdvTextBox)
        Me.GroupBox1.Controls.Add(BqetbdfLabel)
        Me.GroupBox1.Controls.Add(Me.BqetbdfTextBox)
        Me.GroupBox1.Controls.Add(EbeqgdvLabel)
        Me.GroupBox1.Controls.Add(Me.EbeqgdvTextBox)
        Me.GroupBox1.Controls.Add(EgdvxLabel)
        Me.GroupBox1.Controls.Add(Me.EgdvxTextBox)
        Me.GroupBox1.Controls.Add(DidhvidLabel)
        Me.GroupBox1.Controls.Add(Me.DidhvidTextBox)
        Me.GroupBox1.Controls.Add(EbbdneLabel)
        Me.GroupBox1.Controls.Add(Me.EbbdneTextBox)
        Me.GroupBox1.Controls.Add(VevieLabel)
        Me.GroupBox1.Controls.Add(Me.VevieTextBox)
        Me.GroupBox1.Controls.Add(BteidbjLabel)
        Me.GroupBox1.Controls.Add(Me.BteidbjTextBox)
        Me.GroupBox1.Controls.Add(VndoveLabel)
        Me.GroupBox1.Controls.Add(Me.VndoveTextBox)
        Me.GroupBox1.Controls.Add(BaeLabel)
        Me.GroupBox1.Controls.Add(Me.BaeTextBox)
        Me.GroupBox1.Controls.Add(VbegeLabel)
        Me.GroupBox1.Controls.Add(Me.VbegeTextBox)
        Me.GroupBox1.Controls.Add(NtwndfLabel)
        Me.GroupBox1.Controls.Add(Me.NtwndfTextBox)
        Me.GroupBox1.Location = New System.Drawing.Point(71, 42)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(19, 18)
        Me.GroupBox1.TabIndex = 287
        Me.GroupBox1.TabStop = False
        '
        'DsvbsbgTextBox
        '
        Me.DsvbsbgTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VCFSBindingSource, "dsvbsbg", True))
        Me.DsvbsbgTextBox.Location = New System.Drawing.Point(331, 45)
        Me.DsvbsbgTextBox.Name = "DsvbsbgTextBox"
        Me.DsvbsbgTextBox.Size = New System.Drawing.Size(100, 20)
        Me.DsvbsbgTextBox.TabIndex = 17
        '
        'VCFSBindingSource
        '
        Me.VCFSBindingSource.DataMember = "VCFS"
        Me.VCFSBindingSource.DataSource = Me.CVSVKDataSet
        '
        'VfvfTextBox
        '
        Me.VfvfTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VCFSBindingSource, "vfvf", True))
        Me.VfvfTextBox.Location = New System.Drawing.Point(331, 71)
        Me.VfvfTextBox.Name = "VfvfTextBox"
        Me.VfvfTextBox.Size = New System.Drawing.Size(100, 20)
        Me.VfvfTextBox.TabIndex = 19
        '
        'E3gefvTextBox
        '
        Me.E3gefvTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VCFSBindingSource, "e3gefv", True))
        Me.E3gefvTextBox.Location = New System.Drawing.Point(331, 97)
        Me.E3gefvTextBox.Name = "E3gefvTextBox"
        Me.E3gefvTextBox.Size = New System.Drawing.Size(100, 20)
        Me.E3gefvTextBox.TabIndex = 21
        '
        'VeggvdTextBox
        '
        Me.VeggvdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VCFSBindingSource, "veggvd", True))
        Me.VeggvdTextBox.Location = New System.Drawing.Point(331, 123)
        Me.VeggvdTextBox.Name = "VeggvdTextBox"
        Me.VeggvdTextBox.Size = New System.Drawing.Size(100, 20)
        Me.VeggvdTextBox.TabIndex = 23
        '
        'TehbfdvTextBox
        '
        Me.TehbfdvTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VCFSBindingSource, "tehbfdv", True))
        Me.TehbfdvTextBox.Location = New System.Drawing.Point(331, 149)
        Me.TehbfdvTextBox.Name = "TehbfdvTextBox"
        Me.TehbfdvTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TehbfdvTextBox.TabIndex = 25
        '
        'BqetbdfTextBox
        '
        Me.BqetbdfTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VCFSBindingSource, "bqetbdf", True))
        Me.BqetbdfTextBox.Location = New System.Drawing.Point(331, 175)
        Me.BqetbdfTextBox.Name = "BqetbdfTextBox"
        Me.BqetbdfTextBox.Size = New System.Drawing.Size(100, 20)
        Me.BqetbdfTextBox.TabIndex = 27
        '
        'EbeqgdvTextBox
        '
        Me.EbeqgdvTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VCFSBindingSource, "ebeqgdv", True))
        Me.EbeqgdvTextBox.Location = New System.Drawing.Point(331, 201)
        Me.EbeqgdvTextBox.Name = "EbeqgdvTextBox"
        Me.EbeqgdvTextBox.Size = New System.Drawing.Size(100, 20)
        Me.EbeqgdvTextBox.TabIndex = 29
        '
        'EgdvxTextBox
        '
        Me.EgdvxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VCFSBindingSource, "egdvx", True))
        Me.EgdvxTextBox.Location = New System.Drawing.Point(331, 227)
        Me.EgdvxTextBox.Name = "EgdvxTextBox"
        Me.EgdvxTextBox.Size = New System.Drawing.Size(100, 20)
        Me.EgdvxTextBox.TabIndex = 31
        '
        'DidhvidTextBox
        '
        Me.DidhvidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BOCDBindingSource, "didhvid", True))
        Me.DidhvidTextBox.Location = New System.Drawing.Point(78, 28)
        Me.DidhvidTextBox.Name = "DidhvidTextBox"
        Me.DidhvidTextBox.Size = New System.Drawing.Size(100, 20)
        Me.DidhvidTextBox.TabIndex = 1
        '
        'EbbdneTextBox
        '
        Me.EbbdneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BOCDBindingSource, "ebbdne", True))
        Me.EbbdneTextBox.Location = New System.Drawing.Point(78, 54)
        Me.EbbdneTextBox.Name = "EbbdneTextBox"
        Me.EbbdneTextBox.Size = New System.Drawing.Size(100, 20)
        Me.EbbdneTextBox.TabIndex = 3
        '
        'VevieTextBox
        '
        Me.VevieTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BOCDBindingSource, "vevie", True))
        Me.VevieTextBox.Location = New System.Drawing.Point(78, 80)
        Me.VevieTextBox.Name = "VevieTextBox"
        Me.VevieTextBox.Size = New System.Drawing.Size(100, 20)
        Me.VevieTextBox.TabIndex = 5
        '
        'BteidbjTextBox
        '
        Me.BteidbjTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BOCDBindingSource, "bteidbj", True))
        Me.BteidbjTextBox.Location = New System.Drawing.Point(78, 106)
        Me.BteidbjTextBox.Name = "BteidbjTextBox"
        Me.BteidbjTextBox.Size = New System.Drawing.Size(100, 20)
        Me.BteidbjTextBox.TabIndex = 7
        '
        'VndoveTextBox
        '
        Me.VndoveTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BOCDBindingSource, "vndove", True))
        Me.VndoveTextBox.Location = New System.Drawing.Point(78, 132)
        Me.VndoveTextBox.Name = "VndoveTextBox"
        Me.VndoveTextBox.Size = New System.Drawing.Size(100, 20)
        Me.VndoveTextBox.TabIndex = 9
        '
        'BaeTextBox
        '
        Me.BaeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BOCDBindingSource, "bae", True))
        Me.BaeTextBox.Location = New System.Drawing.Point(78, 158)
        Me.BaeTextBox.Name = "BaeTextBox"
        Me.BaeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.BaeTextBox.TabIndex = 11
        '
        'VbegeTextBox
        '
        Me.VbegeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BOCDBindingSource, "vbege", True))
        Me.VbegeTextBox.Location = New System.Drawing.Point(78, 184)
        Me.VbegeTextBox.Name = "VbegeTextBox"
        Me.VbegeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.VbegeTextBox.TabIndex = 13
        '
        'NtwndfTextBox
        '
        Me.NtwndfTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BOCDBindingSource, "ntwndf", True))
        Me.NtwndfTextBox.Location = New System.Drawing.Point(78, 210)
        Me.NtwndfTextBox.Name = "NtwndfTextBox"
        Me.NtwndfTextBox.Size = New System.Drawing.Size(100, 20)
        Me.NtwndfTextBox.TabIndex = 15
        '
        'txtPK4
        '
        Me.txtPK4.Location = New System.Drawing.Point(398, 9)
        Me.txtPK4.MaxLength = 6
        Me.txtPK4.Name = "txtPK4"
        Me.txtPK4.Size = New System.Drawing.Size(108, 20)
        Me.txtPK4.TabIndex = 278
        '
        'txtPK3
        '
        Me.txtPK3.Location = New System.Drawing.Point(284, 9)
        Me.txtPK3.MaxLength = 6
        Me.txtPK3.Name = "txtPK3"
        Me.txtPK3.Size = New System.Drawing.Size(108, 20)
        Me.txtPK3.TabIndex = 277
        '
        'txtPK2
        '
        Me.txtPK2.Location = New System.Drawing.Point(159, 9)
        Me.txtPK2.MaxLength = 6
        Me.txtPK2.Name = "txtPK2"
        Me.txtPK2.Size = New System.Drawing.Size(108, 20)
        Me.txtPK2.TabIndex = 276
        '
        'txtPK1
        '
        Me.txtPK1.Location = New System.Drawing.Point(24, 9)
        Me.txtPK1.MaxLength = 6
        Me.txtPK1.Name = "txtPK1"
        Me.txtPK1.Size = New System.Drawing.Size(108, 20)
        Me.txtPK1.TabIndex = 275
        '
        'TextBox35
        '
        Me.TextBox35.Location = New System.Drawing.Point(64, 129)
        Me.TextBox35.MaxLength = 1
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(31, 20)
        Me.TextBox35.TabIndex = 268
        '
        'TextBox36
        '
        Me.TextBox36.Location = New System.Drawing.Point(101, 129)
        Me.TextBox36.MaxLength = 1
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(31, 20)
        Me.TextBox36.TabIndex = 269
        '
        'TextBox37
        '
        Me.TextBox37.Location = New System.Drawing.Point(138, 129)
        Me.TextBox37.MaxLength = 1
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(31, 20)
        Me.TextBox37.TabIndex = 270
        '
        'TextBox38
        '
        Me.TextBox38.Location = New System.Drawing.Point(174, 129)
        Me.TextBox38.MaxLength = 1
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(31, 20)
        Me.TextBox38.TabIndex = 271
        '
        'TextBox39
        '
        Me.TextBox39.Location = New System.Drawing.Point(211, 129)
        Me.TextBox39.MaxLength = 1
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(31, 20)
        Me.TextBox39.TabIndex = 272
        '
        'TextBox40
        '
        Me.TextBox40.Location = New System.Drawing.Point(248, 129)
        Me.TextBox40.MaxLength = 1
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(31, 20)
        Me.TextBox40.TabIndex = 273
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(62, 103)
        Me.TextBox1.MaxLength = 1
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(31, 20)
        Me.TextBox1.TabIndex = 258
        Me.TextBox1.Tag = "1"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(99, 103)
        Me.TextBox2.MaxLength = 1
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(31, 20)
        Me.TextBox2.TabIndex = 259
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(136, 103)
        Me.TextBox3.MaxLength = 1
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(31, 20)
        Me.TextBox3.TabIndex = 260
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(248, 103)
        Me.TextBox6.MaxLength = 1
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(31, 20)
        Me.TextBox6.TabIndex = 263
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(212, 103)
        Me.TextBox5.MaxLength = 1
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(31, 20)
        Me.TextBox5.TabIndex = 262
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(175, 103)
        Me.TextBox4.MaxLength = 1
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(31, 20)
        Me.TextBox4.TabIndex = 261
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(398, 103)
        Me.TextBox10.MaxLength = 1
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(31, 20)
        Me.TextBox10.TabIndex = 267
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(361, 103)
        Me.TextBox9.MaxLength = 1
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(31, 20)
        Me.TextBox9.TabIndex = 266
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(324, 103)
        Me.TextBox8.MaxLength = 1
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(31, 20)
        Me.TextBox8.TabIndex = 265
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(287, 103)
        Me.TextBox7.MaxLength = 1
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(31, 20)
        Me.TextBox7.TabIndex = 264
        '
        'TextBox77
        '
        Me.TextBox77.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TextBox77.Location = New System.Drawing.Point(306, 372)
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Size = New System.Drawing.Size(29, 20)
        Me.TextBox77.TabIndex = 257
        '
        'TextBox80
        '
        Me.TextBox80.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TextBox80.Location = New System.Drawing.Point(415, 373)
        Me.TextBox80.MaxLength = 1
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New System.Drawing.Size(31, 20)
        Me.TextBox80.TabIndex = 248
        '
        'TextBox71
        '
        Me.TextBox71.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TextBox71.Location = New System.Drawing.Point(83, 373)
        Me.TextBox71.MaxLength = 1
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New System.Drawing.Size(31, 20)
        Me.TextBox71.TabIndex = 249
        '
        'TextBox72
        '
        Me.TextBox72.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TextBox72.Location = New System.Drawing.Point(121, 373)
        Me.TextBox72.MaxLength = 1
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New System.Drawing.Size(31, 20)
        Me.TextBox72.TabIndex = 250
        '
        'TextBox73
        '
        Me.TextBox73.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TextBox73.Location = New System.Drawing.Point(158, 373)
        Me.TextBox73.MaxLength = 1
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New System.Drawing.Size(31, 20)
        Me.TextBox73.TabIndex = 251
        '
        'TextBox74
        '
        Me.TextBox74.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TextBox74.Location = New System.Drawing.Point(199, 373)
        Me.TextBox74.MaxLength = 1
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New System.Drawing.Size(31, 20)
        Me.TextBox74.TabIndex = 252
        '
        'TextBox75
        '
        Me.TextBox75.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TextBox75.Location = New System.Drawing.Point(234, 372)
        Me.TextBox75.MaxLength = 1
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Size = New System.Drawing.Size(31, 20)
        Me.TextBox75.TabIndex = 253
        '
        'TextBox76
        '
        Me.TextBox76.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TextBox76.Location = New System.Drawing.Point(268, 372)
        Me.TextBox76.MaxLength = 1
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New System.Drawing.Size(32, 20)
        Me.TextBox76.TabIndex = 254
        '
        'TextBox78
        '
        Me.TextBox78.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TextBox78.Location = New System.Drawing.Point(341, 373)
        Me.TextBox78.MaxLength = 1
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New System.Drawing.Size(31, 20)
        Me.TextBox78.TabIndex = 255
        '
        'TextBox79
        '
        Me.TextBox79.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TextBox79.Location = New System.Drawing.Point(378, 373)
        Me.TextBox79.MaxLength = 1
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New System.Drawing.Size(31, 20)
        Me.TextBox79.TabIndex = 256
        '
        'TextBox31
        '
        Me.TextBox31.Location = New System.Drawing.Point(64, 282)
        Me.TextBox31.MaxLength = 1
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(31, 20)
        Me.TextBox31.TabIndex = 244
        '
        'TextBox32
        '
        Me.TextBox32.Location = New System.Drawing.Point(103, 282)
        Me.TextBox32.MaxLength = 1
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(31, 20)
        Me.TextBox32.TabIndex = 245
        '
        'TextBox33
        '
        Me.TextBox33.Location = New System.Drawing.Point(141, 282)
        Me.TextBox33.MaxLength = 1
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(31, 20)
        Me.TextBox33.TabIndex = 246
        '
        'TextBox34
        '
        Me.TextBox34.Location = New System.Drawing.Point(178, 282)
        Me.TextBox34.MaxLength = 1
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(31, 20)
        Me.TextBox34.TabIndex = 247
        '
        'TextBox30
        '
        Me.TextBox30.Location = New System.Drawing.Point(399, 254)
        Me.TextBox30.MaxLength = 1
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(31, 20)
        Me.TextBox30.TabIndex = 243
        '
        'TextBox27
        '
        Me.TextBox27.Location = New System.Drawing.Point(287, 254)
        Me.TextBox27.MaxLength = 1
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(31, 20)
        Me.TextBox27.TabIndex = 240
        '
        'TextBox29
        '
        Me.TextBox29.Location = New System.Drawing.Point(360, 254)
        Me.TextBox29.MaxLength = 1
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(31, 20)
        Me.TextBox29.TabIndex = 242
        '
        'TextBox28
        '
        Me.TextBox28.Location = New System.Drawing.Point(323, 254)
        Me.TextBox28.MaxLength = 1
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(31, 20)
        Me.TextBox28.TabIndex = 241
        '
        'TextBox61
        '
        Me.TextBox61.Location = New System.Drawing.Point(84, 346)
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New System.Drawing.Size(31, 20)
        Me.TextBox61.TabIndex = 230
        '
        'TextBox62
        '
        Me.TextBox62.Location = New System.Drawing.Point(120, 346)
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New System.Drawing.Size(31, 20)
        Me.TextBox62.TabIndex = 231
        '
        'TextBox63
        '
        Me.TextBox63.Location = New System.Drawing.Point(158, 346)
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New System.Drawing.Size(31, 20)
        Me.TextBox63.TabIndex = 232
        '
        'TextBox64
        '
        Me.TextBox64.Location = New System.Drawing.Point(195, 346)
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New System.Drawing.Size(31, 20)
        Me.TextBox64.TabIndex = 233
        '
        'TextBox65
        '
        Me.TextBox65.Location = New System.Drawing.Point(239, 345)
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New System.Drawing.Size(31, 20)
        Me.TextBox65.TabIndex = 234
        '
        'TextBox66
        '
        Me.TextBox66.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TextBox66.Location = New System.Drawing.Point(277, 347)
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New System.Drawing.Size(31, 20)
        Me.TextBox66.TabIndex = 235
        '
        'TextBox67
        '
        Me.TextBox67.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TextBox67.Location = New System.Drawing.Point(314, 347)
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New System.Drawing.Size(31, 20)
        Me.TextBox67.TabIndex = 236
        '
        'TextBox68
        '
        Me.TextBox68.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TextBox68.Location = New System.Drawing.Point(351, 347)
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New System.Drawing.Size(31, 20)
        Me.TextBox68.TabIndex = 237
        '
        'TextBox69
        '
        Me.TextBox69.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TextBox69.Location = New System.Drawing.Point(388, 347)
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New System.Drawing.Size(31, 20)
        Me.TextBox69.TabIndex = 238
        '
        'TextBox70
        '
        Me.TextBox70.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TextBox70.Location = New System.Drawing.Point(425, 346)
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New System.Drawing.Size(31, 20)
        Me.TextBox70.TabIndex = 239
        '
        'TextBox57
        '
        Me.TextBox57.Location = New System.Drawing.Point(306, 319)
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New System.Drawing.Size(29, 20)
        Me.TextBox57.TabIndex = 229
        '
        'TextBox60
        '
        Me.TextBox60.Location = New System.Drawing.Point(415, 320)
        Me.TextBox60.MaxLength = 1
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New System.Drawing.Size(31, 20)
        Me.TextBox60.TabIndex = 220
        '
        'TextBox51
        '
        Me.TextBox51.Location = New System.Drawing.Point(83, 320)
        Me.TextBox51.MaxLength = 1
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New System.Drawing.Size(31, 20)
        Me.TextBox51.TabIndex = 221
        '
        'TextBox52
        '
        Me.TextBox52.Location = New System.Drawing.Point(121, 320)
        Me.TextBox52.MaxLength = 1
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New System.Drawing.Size(31, 20)
        Me.TextBox52.TabIndex = 222
        '
        'TextBox53
        '
        Me.TextBox53.Location = New System.Drawing.Point(158, 320)
        Me.TextBox53.MaxLength = 1
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New System.Drawing.Size(31, 20)
        Me.TextBox53.TabIndex = 223
        '
        'TextBox54
        '
        Me.TextBox54.Location = New System.Drawing.Point(199, 320)
        Me.TextBox54.MaxLength = 1
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New System.Drawing.Size(31, 20)
        Me.TextBox54.TabIndex = 224
        '
        'TextBox55
        '
        Me.TextBox55.Location = New System.Drawing.Point(234, 319)
        Me.TextBox55.MaxLength = 1
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New System.Drawing.Size(31, 20)
        Me.TextBox55.TabIndex = 225
        '
        'TextBox56
        '
        Me.TextBox56.Location = New System.Drawing.Point(268, 319)
        Me.TextBox56.MaxLength = 1
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New System.Drawing.Size(32, 20)
        Me.TextBox56.TabIndex = 226
        '
        'TextBox58
        '
        Me.TextBox58.Location = New System.Drawing.Point(341, 320)
        Me.TextBox58.MaxLength = 1
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New System.Drawing.Size(31, 20)
        Me.TextBox58.TabIndex = 227
        '
        'TextBox59
        '
        Me.TextBox59.Location = New System.Drawing.Point(378, 320)
        Me.TextBox59.MaxLength = 1
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New System.Drawing.Size(31, 20)
        Me.TextBox59.TabIndex = 228
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(62, 256)
        Me.TextBox21.MaxLength = 1
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(31, 20)
        Me.TextBox21.TabIndex = 214
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(101, 256)
        Me.TextBox22.MaxLength = 1
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(31, 20)
        Me.TextBox22.TabIndex = 215
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(139, 256)
        Me.TextBox23.MaxLength = 1
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(31, 20)
        Me.TextBox23.TabIndex = 216
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(176, 256)
        Me.TextBox24.MaxLength = 1
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(31, 20)
        Me.TextBox24.TabIndex = 217
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(213, 256)
        Me.TextBox25.MaxLength = 1
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(31, 20)
        Me.TextBox25.TabIndex = 218
        '
        'TextBox26
        '
        Me.TextBox26.Location = New System.Drawing.Point(250, 256)
        Me.TextBox26.MaxLength = 1
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(31, 20)
        Me.TextBox26.TabIndex = 219
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(138, 228)
        Me.TextBox13.MaxLength = 1
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(31, 20)
        Me.TextBox13.TabIndex = 206
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(174, 228)
        Me.TextBox14.MaxLength = 1
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(31, 20)
        Me.TextBox14.TabIndex = 207
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(212, 228)
        Me.TextBox15.MaxLength = 1
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(31, 20)
        Me.TextBox15.TabIndex = 208
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(249, 228)
        Me.TextBox16.MaxLength = 1
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(31, 20)
        Me.TextBox16.TabIndex = 209
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(399, 228)
        Me.TextBox20.MaxLength = 1
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(31, 20)
        Me.TextBox20.TabIndex = 213
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(287, 228)
        Me.TextBox17.MaxLength = 1
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(31, 20)
        Me.TextBox17.TabIndex = 210
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(64, 228)
        Me.TextBox11.MaxLength = 1
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(31, 20)
        Me.TextBox11.TabIndex = 204
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(360, 228)
        Me.TextBox19.MaxLength = 1
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(31, 20)
        Me.TextBox19.TabIndex = 212
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(101, 228)
        Me.TextBox12.MaxLength = 1
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(31, 20)
        Me.TextBox12.TabIndex = 205
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(323, 228)
        Me.TextBox18.MaxLength = 1
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(31, 20)
        Me.TextBox18.TabIndex = 211
        '
        'ComboBox1
        '
        Me.ComboBox1.DataSource = Me.BOCDBindingSource
        Me.ComboBox1.DisplayMember = "bae"
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(74, 54)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox1.TabIndex = 203
        Me.ComboBox1.ValueMember = "bteidbj"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.Panel3.Controls.Add(Me.Panel7)
        Me.Panel3.Controls.Add(Me.Panel6)
        Me.Panel3.Controls.Add(Me.Button1)
        Me.Panel3.Controls.Add(Me.Panel5)
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel3.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(829, 472)
        Me.Panel3.TabIndex = 286
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.RichTextBox1)
        Me.Panel7.Controls.Add(Me.ComboBox12)
        Me.Panel7.Location = New System.Drawing.Point(53, 158)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(10, 10)
        Me.Panel7.TabIndex = 298
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(48, 49)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(10, 12)
        Me.RichTextBox1.TabIndex = 296
        Me.RichTextBox1.Text = ""
        '
        'ComboBox12
        '
        Me.ComboBox12.DataSource = Me.BOCDBindingSource
        Me.ComboBox12.DisplayMember = "didhvid"
        Me.ComboBox12.FormattingEnabled = True
        Me.ComboBox12.Location = New System.Drawing.Point(64, 11)
        Me.ComboBox12.Name = "ComboBox12"
        Me.ComboBox12.Size = New System.Drawing.Size(17, 28)
        Me.ComboBox12.TabIndex = 295
        Me.ComboBox12.ValueMember = "ebbdne"
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Dhek78bnIDLabel)
        Me.Panel6.Controls.Add(Me.Dhek78bnIDTextBox)
        Me.Panel6.Controls.Add(BHLIfe5nkLabel)
        Me.Panel6.Controls.Add(Me.BHLIfe5nkTextBox)
        Me.Panel6.Controls.Add(CategoryLabel)
        Me.Panel6.Controls.Add(Me.CategoryTextBox)
        Me.Panel6.Controls.Add(CiebiTDFkrLabel)
        Me.Panel6.Controls.Add(Me.CiebiTDFkrTextBox)
        Me.Panel6.Controls.Add(Jlbli546khbhiLabel)
        Me.Panel6.Controls.Add(Me.Jlbli546khbhiTextBox)
        Me.Panel6.Controls.Add(DrugNameLabel)
        Me.Panel6.Controls.Add(Me.DrugNameTextBox)
        Me.Panel6.Controls.Add(Bfj26elfnLabel)
        Me.Panel6.Controls.Add(Me.Bfj26elfnTextBox)
        Me.Panel6.Controls.Add(Bvoof164Label)
        Me.Panel6.Controls.Add(Me.Bvoof164TextBox)
        Me.Panel6.Controls.Add(Bfegf36Label)
        Me.Panel6.Controls.Add(Me.Bfegf36TextBox)
        Me.Panel6.Controls.Add(DnkbgLabel)
        Me.Panel6.Controls.Add(Me.DnkbgTextBox)
        Me.Panel6.Controls.Add(BjdbfjdfLabel)
        Me.Panel6.Controls.Add(Me.BjdbfjdfTextBox)
        Me.Panel6.Controls.Add(BfvvfhLabel)
        Me.Panel6.Controls.Add(Me.BfvvfhTextBox)
        Me.Panel6.Controls.Add(BjcbjbfjLabel)
        Me.Panel6.Controls.Add(Me.BjcbjbfjTextBox)
        Me.Panel6.Controls.Add(JdbjfbsdjfLabel)
        Me.Panel6.Controls.Add(Me.JdbjfbsdjfTextBox)
        Me.Panel6.Controls.Add(BjvbjbfdjgLabel)
        Me.Panel6.Controls.Add(Me.BjvbjbfdjgTextBox)
        Me.Panel6.Controls.Add(CvcdvhLabel)
        Me.Panel6.Controls.Add(Me.CvcdvhTextBox)
        Me.Panel6.Controls.Add(BdvdshvhLabel)
        Me.Panel6.Controls.Add(Me.BdvdshvhTextBox)
        Me.Panel6.Controls.Add(GffdgfdgLabel)
        Me.Panel6.Controls.Add(Me.GffdgfdgTextBox)
        Me.Panel6.Location = New System.Drawing.Point(39, 74)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(10, 10)
        Me.Panel6.TabIndex = 297
        '
        'Dhek78bnIDTextBox
        '
        Me.Dhek78bnIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GPT1257jwpsenBindingSource, "Dhek78bnID", True))
        Me.Dhek78bnIDTextBox.Location = New System.Drawing.Point(129, 14)
        Me.Dhek78bnIDTextBox.Name = "Dhek78bnIDTextBox"
        Me.Dhek78bnIDTextBox.Size = New System.Drawing.Size(100, 26)
        Me.Dhek78bnIDTextBox.TabIndex = 1
        '
        'GPT1257jwpsenBindingSource
        '
        Me.GPT1257jwpsenBindingSource.DataMember = "GPT1257jwpsen"
        Me.GPT1257jwpsenBindingSource.DataSource = Me.CVSVKDataSet
        '
        'BHLIfe5nkTextBox
        '
        Me.BHLIfe5nkTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GPT1257jwpsenBindingSource, "BHLIfe5nk", True))
        Me.BHLIfe5nkTextBox.Location = New System.Drawing.Point(129, 46)
        Me.BHLIfe5nkTextBox.Name = "BHLIfe5nkTextBox"
        Me.BHLIfe5nkTextBox.Size = New System.Drawing.Size(100, 26)
        Me.BHLIfe5nkTextBox.TabIndex = 3
        '
        'CategoryTextBox
        '
        Me.CategoryTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GPT1257jwpsenBindingSource, "Category", True))
        Me.CategoryTextBox.Location = New System.Drawing.Point(129, 78)
        Me.CategoryTextBox.Name = "CategoryTextBox"
        Me.CategoryTextBox.Size = New System.Drawing.Size(100, 26)
        Me.CategoryTextBox.TabIndex = 5
        '
        'CiebiTDFkrTextBox
        '
        Me.CiebiTDFkrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GPT1257jwpsenBindingSource, "ciebiTDFkr", True))
        Me.CiebiTDFkrTextBox.Location = New System.Drawing.Point(129, 110)
        Me.CiebiTDFkrTextBox.Name = "CiebiTDFkrTextBox"
        Me.CiebiTDFkrTextBox.Size = New System.Drawing.Size(100, 26)
        Me.CiebiTDFkrTextBox.TabIndex = 7
        '
        'Jlbli546khbhiTextBox
        '
        Me.Jlbli546khbhiTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GPT1257jwpsenBindingSource, "Jlbli546khbhi", True))
        Me.Jlbli546khbhiTextBox.Location = New System.Drawing.Point(129, 142)
        Me.Jlbli546khbhiTextBox.Name = "Jlbli546khbhiTextBox"
        Me.Jlbli546khbhiTextBox.Size = New System.Drawing.Size(100, 26)
        Me.Jlbli546khbhiTextBox.TabIndex = 9
        '
        'DrugNameTextBox
        '
        Me.DrugNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GPT1257jwpsenBindingSource, "DrugName", True))
        Me.DrugNameTextBox.Location = New System.Drawing.Point(129, 174)
        Me.DrugNameTextBox.Name = "DrugNameTextBox"
        Me.DrugNameTextBox.Size = New System.Drawing.Size(100, 26)
        Me.DrugNameTextBox.TabIndex = 11
        '
        'Bfj26elfnTextBox
        '
        Me.Bfj26elfnTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GPT1257jwpsenBindingSource, "bfj26elfn", True))
        Me.Bfj26elfnTextBox.Location = New System.Drawing.Point(129, 206)
        Me.Bfj26elfnTextBox.Name = "Bfj26elfnTextBox"
        Me.Bfj26elfnTextBox.Size = New System.Drawing.Size(100, 26)
        Me.Bfj26elfnTextBox.TabIndex = 13
        '
        'Bvoof164TextBox
        '
        Me.Bvoof164TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GPT1257jwpsenBindingSource, "bvoof164", True))
        Me.Bvoof164TextBox.Location = New System.Drawing.Point(129, 238)
        Me.Bvoof164TextBox.Name = "Bvoof164TextBox"
        Me.Bvoof164TextBox.Size = New System.Drawing.Size(100, 26)
        Me.Bvoof164TextBox.TabIndex = 15
        '
        'Bfegf36TextBox
        '
        Me.Bfegf36TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GPT1257jwpsenBindingSource, "bfegf36", True))
        Me.Bfegf36TextBox.Location = New System.Drawing.Point(129, 270)
        Me.Bfegf36TextBox.Name = "Bfegf36TextBox"
        Me.Bfegf36TextBox.Size = New System.Drawing.Size(100, 26)
        Me.Bfegf36TextBox.TabIndex = 17
        '
        'DnkbgTextBox
        '
        Me.DnkbgTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GPT1257jwpsenBindingSource, "dnkbg", True))
        Me.DnkbgTextBox.Location = New System.Drawing.Point(129, 302)
        Me.DnkbgTextBox.Name = "DnkbgTextBox"
        Me.DnkbgTextBox.Size = New System.Drawing.Size(100, 26)
        Me.DnkbgTextBox.TabIndex = 19
        '
        'BjdbfjdfTextBox
        '
        Me.BjdbfjdfTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GPT1257jwpsenBindingSource, "bjdbfjdf", True))
        Me.BjdbfjdfTextBox.Location = New System.Drawing.Point(129, 334)
        Me.BjdbfjdfTextBox.Name = "BjdbfjdfTextBox"
        Me.BjdbfjdfTextBox.Size = New System.Drawing.Size(100, 26)
        Me.BjdbfjdfTextBox.TabIndex = 21
        '
        'BfvvfhTextBox
        '
        Me.BfvvfhTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GPT1257jwpsenBindingSource, "bfvvfh", True))
        Me.BfvvfhTextBox.Location = New System.Drawing.Point(129, 366)
        Me.BfvvfhTextBox.Name = "BfvvfhTextBox"
        Me.BfvvfhTextBox.Size = New System.Drawing.Size(100, 26)
        Me.BfvvfhTextBox.TabIndex = 23
        '
        'BjcbjbfjTextBox
        '
        Me.BjcbjbfjTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GPT1257jwpsenBindingSource, "bjcbjbfj", True))
        Me.BjcbjbfjTextBox.Location = New System.Drawing.Point(129, 398)
        Me.BjcbjbfjTextBox.Name = "BjcbjbfjTextBox"
        Me.BjcbjbfjTextBox.Size = New System.Drawing.Size(100, 26)
        Me.BjcbjbfjTextBox.TabIndex = 25
        '
        'JdbjfbsdjfTextBox
        '
        Me.JdbjfbsdjfTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GPT1257jwpsenBindingSource, "jdbjfbsdjf", True))
        Me.JdbjfbsdjfTextBox.Location = New System.Drawing.Point(129, 430)
        Me.JdbjfbsdjfTextBox.Name = "JdbjfbsdjfTextBox"
        Me.JdbjfbsdjfTextBox.Size = New System.Drawing.Size(100, 26)
        Me.JdbjfbsdjfTextBox.TabIndex = 27
        '
        'BjvbjbfdjgTextBox
        '
        Me.BjvbjbfdjgTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GPT1257jwpsenBindingSource, "bjvbjbfdjg", True))
        Me.BjvbjbfdjgTextBox.Location = New System.Drawing.Point(129, 462)
        Me.BjvbjbfdjgTextBox.Name = "BjvbjbfdjgTextBox"
        Me.BjvbjbfdjgTextBox.Size = New System.Drawing.Size(100, 26)
        Me.BjvbjbfdjgTextBox.TabIndex = 29
        '
        'CvcdvhTextBox
        '
        Me.CvcdvhTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GPT1257jwpsenBindingSource, "cvcdvh", True))
        Me.CvcdvhTextBox.Location = New System.Drawing.Point(129, 494)
        Me.CvcdvhTextBox.Name = "CvcdvhTextBox"
        Me.CvcdvhTextBox.Size = New System.Drawing.Size(100, 26)
        Me.CvcdvhTextBox.TabIndex = 31
        '
        'BdvdshvhTextBox
        '
        Me.BdvdshvhTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GPT1257jwpsenBindingSource, "bdvdshvh", True))
        Me.BdvdshvhTextBox.Location = New System.Drawing.Point(129, 526)
        Me.BdvdshvhTextBox.Name = "BdvdshvhTextBox"
        Me.BdvdshvhTextBox.Size = New System.Drawing.Size(100, 26)
        Me.BdvdshvhTextBox.TabIndex = 33
        '
        'GffdgfdgTextBox
        '
        Me.GffdgfdgTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GPT1257jwpsenBindingSource, "gffdgfdg", True))
        Me.GffdgfdgTextBox.Location = New System.Drawing.Point(129, 558)
        Me.GffdgfdgTextBox.Name = "GffdgfdgTextBox"
        Me.GffdgfdgTextBox.Size = New System.Drawing.Size(100, 26)
        Me.GffdgfdgTextBox.TabIndex = 35
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button1.Location = New System.Drawing.Point(345, 346)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(158, 44)
        Me.Button1.TabIndex = 294
        Me.Button1.Text = "ENTER"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Panel5.Controls.Add(Me.Label4)
        Me.Panel5.Location = New System.Drawing.Point(0, 1)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(829, 42)
        Me.Panel5.TabIndex = 131
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Yellow
        Me.Label4.Location = New System.Drawing.Point(301, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(157, 24)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Product activation"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Verdana", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(63, 251)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(742, 38)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Your product has been successfully activated"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(263, 153)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(318, 38)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Congratulations !! "
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.Panel2.Controls.Add(Me.Button4)
        Me.Panel2.Controls.Add(Me.Button5)
        Me.Panel2.Controls.Add(Me.Panel28)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.Panel4)
        Me.Panel2.Controls.Add(Me.txtPKM1)
        Me.Panel2.Controls.Add(Me.txtPKM4)
        Me.Panel2.Controls.Add(Me.txtPKM2)
        Me.Panel2.Controls.Add(Me.txtPKM3)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(829, 472)
        Me.Panel2.TabIndex = 287
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button4.Location = New System.Drawing.Point(262, 338)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(158, 44)
        Me.Button4.TabIndex = 294
        Me.Button4.Text = "BACK"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button5.Location = New System.Drawing.Point(426, 338)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(158, 44)
        Me.Button5.TabIndex = 293
        Me.Button5.Text = "ACTIVATE"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Panel28
        '
        Me.Panel28.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Panel28.Controls.Add(Me.Label98)
        Me.Panel28.Location = New System.Drawing.Point(1, 1)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(828, 42)
        Me.Panel28.TabIndex = 291
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.ForeColor = System.Drawing.Color.Yellow
        Me.Label98.Location = New System.Drawing.Point(296, 10)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(157, 24)
        Me.Label98.TabIndex = 0
        Me.Label98.Text = "Product activation"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label3.Location = New System.Drawing.Point(121, 132)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(580, 25)
        Me.Label3.TabIndex = 290
        Me.Label3.Text = "Enter the licence key you received in the below boxes"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.ComboBox4)
        Me.Panel4.Controls.Add(Me.ComboBox5)
        Me.Panel4.Controls.Add(Me.Panel1)
        Me.Panel4.Controls.Add(Me.ComboBox2)
        Me.Panel4.Controls.Add(Me.txtSK3)
        Me.Panel4.Controls.Add(Me.txtSK2)
        Me.Panel4.Controls.Add(Me.ComboBox1)
        Me.Panel4.Controls.Add(Me.txtSK1)
        Me.Panel4.Controls.Add(Me.txtSK4)
        Me.Panel4.Location = New System.Drawing.Point(7, 91)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(10, 10)
        Me.Panel4.TabIndex = 289
        '
        'ComboBox4
        '
        Me.ComboBox4.DataSource = Me.BOCDBindingSource
        Me.ComboBox4.DisplayMember = "didhvid"
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Location = New System.Drawing.Point(15, 95)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox4.TabIndex = 290
        Me.ComboBox4.ValueMember = "ntwndf"
        '
        'ComboBox5
        '
        Me.ComboBox5.DataSource = Me.BOCDBindingSource
        Me.ComboBox5.DisplayMember = "fsgfbd"
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Location = New System.Drawing.Point(23, 81)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox5.TabIndex = 291
        Me.ComboBox5.ValueMember = "bteidbj"
        '
        'ComboBox2
        '
        Me.ComboBox2.DataSource = Me.VCFSBindingSource
        Me.ComboBox2.DisplayMember = "veggvd"
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(242, 116)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(163, 21)
        Me.ComboBox2.TabIndex = 288
        Me.ComboBox2.ValueMember = "vfvf"
        '
        'txtSK3
        '
        Me.txtSK3.Location = New System.Drawing.Point(276, 24)
        Me.txtSK3.MaxLength = 6
        Me.txtSK3.Name = "txtSK3"
        Me.txtSK3.Size = New System.Drawing.Size(108, 20)
        Me.txtSK3.TabIndex = 286
        '
        'txtSK2
        '
        Me.txtSK2.Location = New System.Drawing.Point(149, 24)
        Me.txtSK2.MaxLength = 6
        Me.txtSK2.Name = "txtSK2"
        Me.txtSK2.Size = New System.Drawing.Size(108, 20)
        Me.txtSK2.TabIndex = 285
        '
        'txtSK1
        '
        Me.txtSK1.Location = New System.Drawing.Point(15, 24)
        Me.txtSK1.MaxLength = 6
        Me.txtSK1.Name = "txtSK1"
        Me.txtSK1.Size = New System.Drawing.Size(108, 20)
        Me.txtSK1.TabIndex = 284
        '
        'txtSK4
        '
        Me.txtSK4.Location = New System.Drawing.Point(406, 24)
        Me.txtSK4.MaxLength = 6
        Me.txtSK4.Name = "txtSK4"
        Me.txtSK4.Size = New System.Drawing.Size(108, 20)
        Me.txtSK4.TabIndex = 283
        '
        'txtPKM1
        '
        Me.txtPKM1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPKM1.Location = New System.Drawing.Point(164, 236)
        Me.txtPKM1.MaxLength = 6
        Me.txtPKM1.Name = "txtPKM1"
        Me.txtPKM1.Size = New System.Drawing.Size(108, 27)
        Me.txtPKM1.TabIndex = 279
        '
        'txtPKM4
        '
        Me.txtPKM4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPKM4.Location = New System.Drawing.Point(580, 236)
        Me.txtPKM4.MaxLength = 6
        Me.txtPKM4.Name = "txtPKM4"
        Me.txtPKM4.Size = New System.Drawing.Size(108, 27)
        Me.txtPKM4.TabIndex = 282
        '
        'txtPKM2
        '
        Me.txtPKM2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPKM2.Location = New System.Drawing.Point(300, 236)
        Me.txtPKM2.MaxLength = 6
        Me.txtPKM2.Name = "txtPKM2"
        Me.txtPKM2.Size = New System.Drawing.Size(108, 27)
        Me.txtPKM2.TabIndex = 280
        '
        'txtPKM3
        '
        Me.txtPKM3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPKM3.Location = New System.Drawing.Point(439, 236)
        Me.txtPKM3.MaxLength = 6
        Me.txtPKM3.Name = "txtPKM3"
        Me.txtPKM3.Size = New System.Drawing.Size(108, 27)
        Me.txtPKM3.TabIndex = 281
        '
        'BOCDTableAdapter
        '
        Me.BOCDTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AWTGG25nkvbfTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BOCDTableAdapter = Me.BOCDTableAdapter
        Me.TableAdapterManager.bwowtTableAdapter = Nothing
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
        Me.TableAdapterManager.VCFSTableAdapter = Me.VCFSTableAdapter
        Me.TableAdapterManager.vdsjvbvTableAdapter = Nothing
        '
        'VCFSTableAdapter
        '
        Me.VCFSTableAdapter.ClearBeforeFill = True
        '
        'GPT1257jwpsenTableAdapter
        '
        Me.GPT1257jwpsenTableAdapter.ClearBeforeFill = True
        '
        'TestAthent
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(829, 472)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "TestAthent"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Online GPAT Soft"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.BOCDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CVSVKDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.VCFSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.GPT1257jwpsenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel28.ResumeLayout(False)
        Me.Panel28.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents BOCDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CVSVKDataSet As OnlineGPATSoft.CVSVKDataSet
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents DsvbsbgTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VCFSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VfvfTextBox As System.Windows.Forms.TextBox
    Friend WithEvents E3gefvTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VeggvdTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TehbfdvTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BqetbdfTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EbeqgdvTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EgdvxTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DidhvidTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EbbdneTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VevieTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BteidbjTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VndoveTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BaeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VbegeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NtwndfTextBox As System.Windows.Forms.TextBox
    Friend WithEvents txtPK4 As System.Windows.Forms.TextBox
    Friend WithEvents txtPK3 As System.Windows.Forms.TextBox
    Friend WithEvents txtPK2 As System.Windows.Forms.TextBox
    Friend WithEvents txtPK1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox77 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox80 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox71 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox72 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox73 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox74 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox75 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox76 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox78 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox79 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox61 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox62 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox63 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox64 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox65 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox66 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox67 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox68 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox69 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox70 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox57 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox60 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox51 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox52 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox53 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox54 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox55 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox56 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox58 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox59 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents ComboBox12 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Dhek78bnIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GPT1257jwpsenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BHLIfe5nkTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CategoryTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CiebiTDFkrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Jlbli546khbhiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DrugNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Bfj26elfnTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Bvoof164TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Bfegf36TextBox As System.Windows.Forms.TextBox
    Friend WithEvents DnkbgTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BjdbfjdfTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BfvvfhTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BjcbjbfjTextBox As System.Windows.Forms.TextBox
    Friend WithEvents JdbjfbsdjfTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BjvbjbfdjgTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CvcdvhTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BdvdshvhTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GffdgfdgTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Panel28 As System.Windows.Forms.Panel
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents txtSK3 As System.Windows.Forms.TextBox
    Friend WithEvents txtSK2 As System.Windows.Forms.TextBox
    Friend WithEvents txtSK1 As System.Windows.Forms.TextBox
    Friend WithEvents txtSK4 As System.Windows.Forms.TextBox
    Friend WithEvents txtPKM1 As System.Windows.Forms.TextBox
    Friend WithEvents txtPKM4 As System.Windows.Forms.TextBox
    Friend WithEvents txtPKM2 As System.Windows.Forms.TextBox
    Friend WithEvents txtPKM3 As System.Windows.Forms.TextBox
    Friend WithEvents BOCDTableAdapter As OnlineGPATSoft.CVSVKDataSetTableAdapters.BOCDTableAdapter
    Friend WithEvents TableAdapterManager As OnlineGPATSoft.CVSVKDataSetTableAdapters.TableAdapterManager
    Friend WithEvents VCFSTableAdapter As OnlineGPATSoft.CVSVKDataSetTableAdapters.VCFSTableAdapter
    Friend WithEvents GPT1257jwpsenTableAdapter As OnlineGPATSoft.CVSVKDataSetTableAdapters.GPT1257jwpsenTableAdapter
End Class
