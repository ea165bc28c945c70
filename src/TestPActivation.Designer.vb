Partial Class TestPActivation
    Inherits System.Windows.Forms.Form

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
        Dim FsgfbdLabel As System.Windows.Forms.Label
        Dim DsvbsbgLabel As System.Windows.Forms.Label
        Dim VfvfLabel As System.Windows.Forms.Label
        Dim E3gefvLabel As System.Windows.Forms.Label
        Dim VeggvdLabel As System.Windows.Forms.Label
        Dim TehbfdvLabel As System.Windows.Forms.Label
        Dim BqetbdfLabel As System.Windows.Forms.Label
        Dim EbeqgdvLabel As System.Windows.Forms.Label
        Dim EgdvxLabel As System.Windows.Forms.Label
        Dim KdbsfljdfIDLabel As System.Windows.Forms.Label
        Dim JbdsbsksdnLabel As System.Windows.Forms.Label
        Dim Cnelfcveo516dLabel As System.Windows.Forms.Label
        Dim Viefm5fbLabel As System.Windows.Forms.Label
        Dim Cier6878elkLabel As System.Windows.Forms.Label
        Dim Dkeif648ermLabel As System.Windows.Forms.Label
        Dim Vbfef2646fkhLabel As System.Windows.Forms.Label
        Dim Fkehf861eLabel As System.Windows.Forms.Label
        Dim MechanismLabel As System.Windows.Forms.Label
        Dim FkblJKFLabel As System.Windows.Forms.Label
        Dim VbdcscoLabel As System.Windows.Forms.Label
        Dim BAIffLabel As System.Windows.Forms.Label
        Dim Dhek78bnIDLabel As System.Windows.Forms.Label
        Dim BHLIfe5nkLabel As System.Windows.Forms.Label
        Dim CategoryLabel As System.Windows.Forms.Label
        Dim CiebiTDFkrLabel As System.Windows.Forms.Label
        Dim Jlbli546khbhiLabel As System.Windows.Forms.Label
        Dim DrugNameLabel As System.Windows.Forms.Label
        Dim Bfj26elfnLabel As System.Windows.Forms.Label
        Dim Bvoof164Label As System.Windows.Forms.Label
        Dim Bfegf36Label As System.Windows.Forms.Label
        Dim FdvjbvjLabel As System.Windows.Forms.Label
        Dim VfdLabel As System.Windows.Forms.Label
        Dim VefeLabel As System.Windows.Forms.Label
        Dim EgetgLabel As System.Windows.Forms.Label
        Dim VefgeLabel As System.Windows.Forms.Label
        Dim DnkbgLabel As System.Windows.Forms.Label
        Dim BjdbfjdfLabel As System.Windows.Forms.Label
        Dim BfvvfhLabel As System.Windows.Forms.Label
        Dim BjcbjbfjLabel As System.Windows.Forms.Label
        Dim JdbjfbsdjfLabel As System.Windows.Forms.Label
        Dim BjvbjbfdjgLabel As System.Windows.Forms.Label
        Dim CvcdvhLabel As System.Windows.Forms.Label
        Dim BdvdshvhLabel As System.Windows.Forms.Label
        Dim GffdgfdgLabel As System.Windows.Forms.Label
        Dim Label24 As System.Windows.Forms.Label
        Dim Label28 As System.Windows.Forms.Label
        Dim Label29 As System.Windows.Forms.Label
        Dim Label30 As System.Windows.Forms.Label
        Dim Label31 As System.Windows.Forms.Label
        Dim Label32 As System.Windows.Forms.Label
        Dim Label33 As System.Windows.Forms.Label
        Dim Label34 As System.Windows.Forms.Label
        Dim Label35 As System.Windows.Forms.Label
        Dim Label36 As System.Windows.Forms.Label
        Dim Label37 As System.Windows.Forms.Label
        Dim Label38 As System.Windows.Forms.Label
        Dim Label39 As System.Windows.Forms.Label
        Dim Label40 As System.Windows.Forms.Label
        Dim Label41 As System.Windows.Forms.Label
        Dim Label42 As System.Windows.Forms.Label
        Me.GPT1257jwpsenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CVSVKDataSet = New OnlineGPATSoft.CVSVKDataSet()
        Me.BOCDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BOCDTableAdapter = New OnlineGPATSoft.CVSVKDataSetTableAdapters.BOCDTableAdapter()
        Me.TableAdapterManager = New OnlineGPATSoft.CVSVKDataSetTableAdapters.TableAdapterManager()
        Me.AWTGG25nkvbfTableAdapter = New OnlineGPATSoft.CVSVKDataSetTableAdapters.AWTGG25nkvbfTableAdapter()
        Me.HzcviTableAdapter = New OnlineGPATSoft.CVSVKDataSetTableAdapters.hzcviTableAdapter()
        Me.VCFSTableAdapter = New OnlineGPATSoft.CVSVKDataSetTableAdapters.VCFSTableAdapter()
        Me.VCFSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AWTGG25nkvbfBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.txtN = New System.Windows.Forms.TextBox()
        Me.ComboBox11 = New System.Windows.Forms.ComboBox()
        Me.txtCn = New System.Windows.Forms.TextBox()
        Me.ComboBox7 = New System.Windows.Forms.ComboBox()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.MembAddTextBox = New System.Windows.Forms.TextBox()
        Me.MembNameTextBox = New System.Windows.Forms.TextBox()
        Me.txtMin = New System.Windows.Forms.TextBox()
        Me.TxtH = New System.Windows.Forms.TextBox()
        Me.txtMo = New System.Windows.Forms.TextBox()
        Me.txtDt = New System.Windows.Forms.TextBox()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TextBox74 = New System.Windows.Forms.TextBox()
        Me.TextBox75 = New System.Windows.Forms.TextBox()
        Me.TextBox76 = New System.Windows.Forms.TextBox()
        Me.TextBox77 = New System.Windows.Forms.TextBox()
        Me.TextBox78 = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.TextBox79 = New System.Windows.Forms.TextBox()
        Me.TextBox80 = New System.Windows.Forms.TextBox()
        Me.TextBox81 = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TextBox82 = New System.Windows.Forms.TextBox()
        Me.TextBox83 = New System.Windows.Forms.TextBox()
        Me.TextBox84 = New System.Windows.Forms.TextBox()
        Me.TextBox85 = New System.Windows.Forms.TextBox()
        Me.TextBox86 = New System.Windows.Forms.TextBox()
        Me.TextBox87 = New System.Windows.Forms.TextBox()
        Me.TextBox88 = New System.Windows.Forms.TextBox()
        Me.TextBox89 = New System.Windows.Forms.TextBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.TextBox40 = New System.Windows.Forms.TextBox()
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
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.TextBox32 = New System.Windows.Forms.TextBox()
        Me.TextBox33 = New System.Windows.Forms.TextBox()
        Me.TextBox34 = New System.Windows.Forms.TextBox()
        Me.TextBox35 = New System.Windows.Forms.TextBox()
        Me.TextBox36 = New System.Windows.Forms.TextBox()
        Me.TextBox37 = New System.Windows.Forms.TextBox()
        Me.TextBox38 = New System.Windows.Forms.TextBox()
        Me.TextBox39 = New System.Windows.Forms.TextBox()
        Me.txtBlank1 = New System.Windows.Forms.TextBox()
        Me.TextBox41 = New System.Windows.Forms.TextBox()
        Me.TextBox42 = New System.Windows.Forms.TextBox()
        Me.TextBox43 = New System.Windows.Forms.TextBox()
        Me.TextBox44 = New System.Windows.Forms.TextBox()
        Me.TextBox45 = New System.Windows.Forms.TextBox()
        Me.TextBox46 = New System.Windows.Forms.TextBox()
        Me.TextBox47 = New System.Windows.Forms.TextBox()
        Me.TextBox48 = New System.Windows.Forms.TextBox()
        Me.TextBox49 = New System.Windows.Forms.TextBox()
        Me.TextBox50 = New System.Windows.Forms.TextBox()
        Me.txtTime5 = New System.Windows.Forms.TextBox()
        Me.txtTime4 = New System.Windows.Forms.TextBox()
        Me.txtTime3 = New System.Windows.Forms.TextBox()
        Me.txtTime2 = New System.Windows.Forms.TextBox()
        Me.txtTime1 = New System.Windows.Forms.TextBox()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.txtPK4 = New System.Windows.Forms.TextBox()
        Me.txtPK3 = New System.Windows.Forms.TextBox()
        Me.txtPK2 = New System.Windows.Forms.TextBox()
        Me.txtPK1 = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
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
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.ComboBox12 = New System.Windows.Forms.ComboBox()
        Me.ComboBox9 = New System.Windows.Forms.ComboBox()
        Me.Cnelfcveo516dTextBox = New System.Windows.Forms.TextBox()
        Me.ComboBox13 = New System.Windows.Forms.ComboBox()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GffdgfdgTextBox = New System.Windows.Forms.TextBox()
        Me.BdvdshvhTextBox = New System.Windows.Forms.TextBox()
        Me.CvcdvhTextBox = New System.Windows.Forms.TextBox()
        Me.BjvbjbfdjgTextBox = New System.Windows.Forms.TextBox()
        Me.JdbjfbsdjfTextBox = New System.Windows.Forms.TextBox()
        Me.BjcbjbfjTextBox = New System.Windows.Forms.TextBox()
        Me.BfvvfhTextBox = New System.Windows.Forms.TextBox()
        Me.BjdbfjdfTextBox = New System.Windows.Forms.TextBox()
        Me.DnkbgTextBox = New System.Windows.Forms.TextBox()
        Me.FdvjbvjTextBox = New System.Windows.Forms.TextBox()
        Me.HzcviBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VfdTextBox = New System.Windows.Forms.TextBox()
        Me.VefeTextBox = New System.Windows.Forms.TextBox()
        Me.EgetgTextBox = New System.Windows.Forms.TextBox()
        Me.VefgeTextBox = New System.Windows.Forms.TextBox()
        Me.Dhek78bnIDTextBox = New System.Windows.Forms.TextBox()
        Me.BHLIfe5nkTextBox = New System.Windows.Forms.TextBox()
        Me.CategoryTextBox = New System.Windows.Forms.TextBox()
        Me.CiebiTDFkrTextBox = New System.Windows.Forms.TextBox()
        Me.Jlbli546khbhiTextBox = New System.Windows.Forms.TextBox()
        Me.DrugNameTextBox = New System.Windows.Forms.TextBox()
        Me.Bfj26elfnTextBox = New System.Windows.Forms.TextBox()
        Me.Bvoof164TextBox = New System.Windows.Forms.TextBox()
        Me.Bfegf36TextBox = New System.Windows.Forms.TextBox()
        Me.KdbsfljdfIDTextBox = New System.Windows.Forms.TextBox()
        Me.JbdsbsksdnTextBox = New System.Windows.Forms.TextBox()
        Me.Cnelfcveo516dTextBox1 = New System.Windows.Forms.TextBox()
        Me.Viefm5fbTextBox = New System.Windows.Forms.TextBox()
        Me.Cier6878elkTextBox = New System.Windows.Forms.TextBox()
        Me.Dkeif648ermTextBox = New System.Windows.Forms.TextBox()
        Me.Vbfef2646fkhTextBox = New System.Windows.Forms.TextBox()
        Me.Fkehf861eTextBox = New System.Windows.Forms.TextBox()
        Me.MechanismTextBox = New System.Windows.Forms.TextBox()
        Me.FkblJKFTextBox = New System.Windows.Forms.TextBox()
        Me.VbdcscoTextBox = New System.Windows.Forms.TextBox()
        Me.BAIffTextBox = New System.Windows.Forms.TextBox()
        Me.DsvbsbgTextBox = New System.Windows.Forms.TextBox()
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
        Me.FsgfbdTextBox = New System.Windows.Forms.TextBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Panel33 = New System.Windows.Forms.Panel()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.TextBox72 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBox73 = New System.Windows.Forms.TextBox()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.TextBox71 = New System.Windows.Forms.TextBox()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.txtP = New System.Windows.Forms.TextBox()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.TextBox305 = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.ComboBox15 = New System.Windows.Forms.ComboBox()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GPT1257jwpsenTableAdapter = New OnlineGPATSoft.CVSVKDataSetTableAdapters.GPT1257jwpsenTableAdapter()
        DidhvidLabel = New System.Windows.Forms.Label()
        EbbdneLabel = New System.Windows.Forms.Label()
        VevieLabel = New System.Windows.Forms.Label()
        BteidbjLabel = New System.Windows.Forms.Label()
        VndoveLabel = New System.Windows.Forms.Label()
        BaeLabel = New System.Windows.Forms.Label()
        VbegeLabel = New System.Windows.Forms.Label()
        NtwndfLabel = New System.Windows.Forms.Label()
        FsgfbdLabel = New System.Windows.Forms.Label()
        DsvbsbgLabel = New System.Windows.Forms.Label()
        VfvfLabel = New System.Windows.Forms.Label()
        E3gefvLabel = New System.Windows.Forms.Label()
        VeggvdLabel = New System.Windows.Forms.Label()
        TehbfdvLabel = New System.Windows.Forms.Label()
        BqetbdfLabel = New System.Windows.Forms.Label()
        EbeqgdvLabel = New System.Windows.Forms.Label()
        EgdvxLabel = New System.Windows.Forms.Label()
        KdbsfljdfIDLabel = New System.Windows.Forms.Label()
        JbdsbsksdnLabel = New System.Windows.Forms.Label()
        Cnelfcveo516dLabel = New System.Windows.Forms.Label()
        Viefm5fbLabel = New System.Windows.Forms.Label()
        Cier6878elkLabel = New System.Windows.Forms.Label()
        Dkeif648ermLabel = New System.Windows.Forms.Label()
        Vbfef2646fkhLabel = New System.Windows.Forms.Label()
        Fkehf861eLabel = New System.Windows.Forms.Label()
        MechanismLabel = New System.Windows.Forms.Label()
        FkblJKFLabel = New System.Windows.Forms.Label()
        VbdcscoLabel = New System.Windows.Forms.Label()
        BAIffLabel = New System.Windows.Forms.Label()
        Dhek78bnIDLabel = New System.Windows.Forms.Label()
        BHLIfe5nkLabel = New System.Windows.Forms.Label()
        CategoryLabel = New System.Windows.Forms.Label()
        CiebiTDFkrLabel = New System.Windows.Forms.Label()
        Jlbli546khbhiLabel = New System.Windows.Forms.Label()
        DrugNameLabel = New System.Windows.Forms.Label()
        Bfj26elfnLabel = New System.Windows.Forms.Label()
        Bvoof164Label = New System.Windows.Forms.Label()
        Bfegf36Label = New System.Windows.Forms.Label()
        FdvjbvjLabel = New System.Windows.Forms.Label()
        VfdLabel = New System.Windows.Forms.Label()
        VefeLabel = New System.Windows.Forms.Label()
        EgetgLabel = New System.Windows.Forms.Label()
        VefgeLabel = New System.Windows.Forms.Label()
        DnkbgLabel = New System.Windows.Forms.Label()
        BjdbfjdfLabel = New System.Windows.Forms.Label()
        BfvvfhLabel = New System.Windows.Forms.Label()
        BjcbjbfjLabel = New System.Windows.Forms.Label()
        JdbjfbsdjfLabel = New System.Windows.Forms.Label()
        BjvbjbfdjgLabel = New System.Windows.Forms.Label()
        CvcdvhLabel = New System.Windows.Forms.Label()
        BdvdshvhLabel = New System.Windows.Forms.Label()
        GffdgfdgLabel = New System.Windows.Forms.Label()
        Label24 = New System.Windows.Forms.Label()
        Label28 = New System.Windows.Forms.Label()
        Label29 = New System.Windows.Forms.Label()
        Label30 = New System.Windows.Forms.Label()
        Label31 = New System.Windows.Forms.Label()
        Label32 = New System.Windows.Forms.Label()
        Label33 = New System.Windows.Forms.Label()
        Label34 = New System.Windows.Forms.Label()
        Label35 = New System.Windows.Forms.Label()
        Label36 = New System.Windows.Forms.Label()
        Label37 = New System.Windows.Forms.Label()
        Label38 = New System.Windows.Forms.Label()
        Label39 = New System.Windows.Forms.Label()
        Label40 = New System.Windows.Forms.Label()
        Label41 = New System.Windows.Forms.Label()
        Label42 = New System.Windows.Forms.Label()
        CType(Me.GPT1257jwpsenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CVSVKDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BOCDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VCFSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AWTGG25nkvbfBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel18.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.HzcviBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel33.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel23.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.SuspendLayout()
        '
        'DidhvidLabel
        '
        DidhvidLabel.AutoSize = True
        DidhvidLabel.Location = New System.Drawing.Point(22, 37)
        DidhvidLabel.Name = "DidhvidLabel"
        DidhvidLabel.Size = New System.Drawing.Size(44, 13)
        DidhvidLabel.TabIndex = 0
        DidhvidLabel.Text = "didhvid:"
        '
        'EbbdneLabel
        '
        EbbdneLabel.AutoSize = True
        EbbdneLabel.Location = New System.Drawing.Point(22, 63)
        EbbdneLabel.Name = "EbbdneLabel"
        EbbdneLabel.Size = New System.Drawing.Size(46, 13)
        EbbdneLabel.TabIndex = 2
        EbbdneLabel.Text = "ebbdne:"
        '
        'VevieLabel
        '
        VevieLabel.AutoSize = True
        VevieLabel.Location = New System.Drawing.Point(22, 89)
        VevieLabel.Name = "VevieLabel"
        VevieLabel.Size = New System.Drawing.Size(36, 13)
        VevieLabel.TabIndex = 4
        VevieLabel.Text = "vevie:"
        '
        'BteidbjLabel
        '
        BteidbjLabel.AutoSize = True
        BteidbjLabel.Location = New System.Drawing.Point(22, 115)
        BteidbjLabel.Name = "BteidbjLabel"
        BteidbjLabel.Size = New System.Drawing.Size(41, 13)
        BteidbjLabel.TabIndex = 6
        BteidbjLabel.Text = "bteidbj:"
        '
        'VndoveLabel
        '
        VndoveLabel.AutoSize = True
        VndoveLabel.Location = New System.Drawing.Point(22, 141)
        VndoveLabel.Name = "VndoveLabel"
        VndoveLabel.Size = New System.Drawing.Size(46, 13)
        VndoveLabel.TabIndex = 8
        VndoveLabel.Text = "vndove:"
        '
        'BaeLabel
        '
        BaeLabel.AutoSize = True
        BaeLabel.Location = New System.Drawing.Point(22, 167)
        BaeLabel.Name = "BaeLabel"
        BaeLabel.Size = New System.Drawing.Size(28, 13)
        BaeLabel.TabIndex = 10
        BaeLabel.Text = "bae:"
        '
        'VbegeLabel
        '
        VbegeLabel.AutoSize = True
        VbegeLabel.Location = New System.Drawing.Point(22, 193)
        VbegeLabel.Name = "VbegeLabel"
        VbegeLabel.Size = New System.Drawing.Size(40, 13)
        VbegeLabel.TabIndex = 12
        VbegeLabel.Text = "vbege:"
        '
        'NtwndfLabel
        '
        NtwndfLabel.AutoSize = True
        NtwndfLabel.Location = New System.Drawing.Point(22, 219)
        NtwndfLabel.Name = "NtwndfLabel"
        NtwndfLabel.Size = New System.Drawing.Size(42, 13)
        NtwndfLabel.TabIndex = 14
        NtwndfLabel.Text = "ntwndf:"
        '
        'FsgfbdLabel
        '
        FsgfbdLabel.AutoSize = True
        FsgfbdLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GPT1257jwpsenBindingSource, "bjdbfjdf", True))
        FsgfbdLabel.Location = New System.Drawing.Point(22, 245)
        FsgfbdLabel.Name = "FsgfbdLabel"
        FsgfbdLabel.Size = New System.Drawing.Size(39, 13)
        FsgfbdLabel.TabIndex = 16
        FsgfbdLabel.Text = "fsgfbd:"
        '
        'GPT1257jwpsenBindingSource
        '
        Me.GPT1257jwpsenBindingSource.DataMember = "GPT1257jwpsen"
        Me.GPT1257jwpsenBindingSource.DataSource = Me.CVSVKDataSet
        '
        'CVSVKDataSet
        '
        Me.CVSVKDataSet.DataSetName = "CVSVKDataSet"
        Me.CVSVKDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsvbsbgLabel
        '
        DsvbsbgLabel.AutoSize = True
        DsvbsbgLabel.Location = New System.Drawing.Point(219, 44)
        DsvbsbgLabel.Name = "DsvbsbgLabel"
        DsvbsbgLabel.Size = New System.Drawing.Size(50, 13)
        DsvbsbgLabel.TabIndex = 18
        DsvbsbgLabel.Text = "dsvbsbg:"
        '
        'VfvfLabel
        '
        VfvfLabel.AutoSize = True
        VfvfLabel.Location = New System.Drawing.Point(219, 70)
        VfvfLabel.Name = "VfvfLabel"
        VfvfLabel.Size = New System.Drawing.Size(28, 13)
        VfvfLabel.TabIndex = 20
        VfvfLabel.Text = "vfvf:"
        '
        'E3gefvLabel
        '
        E3gefvLabel.AutoSize = True
        E3gefvLabel.Location = New System.Drawing.Point(219, 96)
        E3gefvLabel.Name = "E3gefvLabel"
        E3gefvLabel.Size = New System.Drawing.Size(43, 13)
        E3gefvLabel.TabIndex = 22
        E3gefvLabel.Text = "e3gefv:"
        '
        'VeggvdLabel
        '
        VeggvdLabel.AutoSize = True
        VeggvdLabel.Location = New System.Drawing.Point(219, 122)
        VeggvdLabel.Name = "VeggvdLabel"
        VeggvdLabel.Size = New System.Drawing.Size(46, 13)
        VeggvdLabel.TabIndex = 24
        VeggvdLabel.Text = "veggvd:"
        '
        'TehbfdvLabel
        '
        TehbfdvLabel.AutoSize = True
        TehbfdvLabel.Location = New System.Drawing.Point(219, 148)
        TehbfdvLabel.Name = "TehbfdvLabel"
        TehbfdvLabel.Size = New System.Drawing.Size(46, 13)
        TehbfdvLabel.TabIndex = 26
        TehbfdvLabel.Text = "tehbfdv:"
        '
        'BqetbdfLabel
        '
        BqetbdfLabel.AutoSize = True
        BqetbdfLabel.Location = New System.Drawing.Point(219, 174)
        BqetbdfLabel.Name = "BqetbdfLabel"
        BqetbdfLabel.Size = New System.Drawing.Size(46, 13)
        BqetbdfLabel.TabIndex = 28
        BqetbdfLabel.Text = "bqetbdf:"
        '
        'EbeqgdvLabel
        '
        EbeqgdvLabel.AutoSize = True
        EbeqgdvLabel.Location = New System.Drawing.Point(219, 200)
        EbeqgdvLabel.Name = "EbeqgdvLabel"
        EbeqgdvLabel.Size = New System.Drawing.Size(52, 13)
        EbeqgdvLabel.TabIndex = 30
        EbeqgdvLabel.Text = "ebeqgdv:"
        '
        'EgdvxLabel
        '
        EgdvxLabel.AutoSize = True
        EgdvxLabel.Location = New System.Drawing.Point(219, 226)
        EgdvxLabel.Name = "EgdvxLabel"
        EgdvxLabel.Size = New System.Drawing.Size(39, 13)
        EgdvxLabel.TabIndex = 32
        EgdvxLabel.Text = "egdvx:"
        '
        'KdbsfljdfIDLabel
        '
        KdbsfljdfIDLabel.AutoSize = True
        KdbsfljdfIDLabel.Location = New System.Drawing.Point(416, 44)
        KdbsfljdfIDLabel.Name = "KdbsfljdfIDLabel"
        KdbsfljdfIDLabel.Size = New System.Drawing.Size(63, 13)
        KdbsfljdfIDLabel.TabIndex = 34
        KdbsfljdfIDLabel.Text = "kdbsfljdf ID:"
        '
        'JbdsbsksdnLabel
        '
        JbdsbsksdnLabel.AutoSize = True
        JbdsbsksdnLabel.Location = New System.Drawing.Point(416, 70)
        JbdsbsksdnLabel.Name = "JbdsbsksdnLabel"
        JbdsbsksdnLabel.Size = New System.Drawing.Size(63, 13)
        JbdsbsksdnLabel.TabIndex = 36
        JbdsbsksdnLabel.Text = "jbdsbsksdn:"
        '
        'Cnelfcveo516dLabel
        '
        Cnelfcveo516dLabel.AutoSize = True
        Cnelfcveo516dLabel.Location = New System.Drawing.Point(416, 96)
        Cnelfcveo516dLabel.Name = "Cnelfcveo516dLabel"
        Cnelfcveo516dLabel.Size = New System.Drawing.Size(81, 13)
        Cnelfcveo516dLabel.TabIndex = 38
        Cnelfcveo516dLabel.Text = "cnelfcveo516d:"
        '
        'Viefm5fbLabel
        '
        Viefm5fbLabel.AutoSize = True
        Viefm5fbLabel.Location = New System.Drawing.Point(416, 122)
        Viefm5fbLabel.Name = "Viefm5fbLabel"
        Viefm5fbLabel.Size = New System.Drawing.Size(50, 13)
        Viefm5fbLabel.TabIndex = 40
        Viefm5fbLabel.Text = "viefm5fb:"
        '
        'Cier6878elkLabel
        '
        Cier6878elkLabel.AutoSize = True
        Cier6878elkLabel.Location = New System.Drawing.Point(416, 148)
        Cier6878elkLabel.Name = "Cier6878elkLabel"
        Cier6878elkLabel.Size = New System.Drawing.Size(65, 13)
        Cier6878elkLabel.TabIndex = 42
        Cier6878elkLabel.Text = "cier6878elk:"
        '
        'Dkeif648ermLabel
        '
        Dkeif648ermLabel.AutoSize = True
        Dkeif648ermLabel.Location = New System.Drawing.Point(416, 174)
        Dkeif648ermLabel.Name = "Dkeif648ermLabel"
        Dkeif648ermLabel.Size = New System.Drawing.Size(68, 13)
        Dkeif648ermLabel.TabIndex = 44
        Dkeif648ermLabel.Text = "dkeif648erm:"
        '
        'Vbfef2646fkhLabel
        '
        Vbfef2646fkhLabel.AutoSize = True
        Vbfef2646fkhLabel.Location = New System.Drawing.Point(416, 200)
        Vbfef2646fkhLabel.Name = "Vbfef2646fkhLabel"
        Vbfef2646fkhLabel.Size = New System.Drawing.Size(73, 13)
        Vbfef2646fkhLabel.TabIndex = 46
        Vbfef2646fkhLabel.Text = "vbfef2646fkh:"
        '
        'Fkehf861eLabel
        '
        Fkehf861eLabel.AutoSize = True
        Fkehf861eLabel.Location = New System.Drawing.Point(416, 226)
        Fkehf861eLabel.Name = "Fkehf861eLabel"
        Fkehf861eLabel.Size = New System.Drawing.Size(58, 13)
        Fkehf861eLabel.TabIndex = 48
        Fkehf861eLabel.Text = "fkehf861e:"
        '
        'MechanismLabel
        '
        MechanismLabel.AutoSize = True
        MechanismLabel.Location = New System.Drawing.Point(416, 252)
        MechanismLabel.Name = "MechanismLabel"
        MechanismLabel.Size = New System.Drawing.Size(64, 13)
        MechanismLabel.TabIndex = 50
        MechanismLabel.Text = "Mechanism:"
        '
        'FkblJKFLabel
        '
        FkblJKFLabel.AutoSize = True
        FkblJKFLabel.Location = New System.Drawing.Point(416, 278)
        FkblJKFLabel.Name = "FkblJKFLabel"
        FkblJKFLabel.Size = New System.Drawing.Size(51, 13)
        FkblJKFLabel.TabIndex = 52
        FkblJKFLabel.Text = "Fkbl JKF:"
        '
        'VbdcscoLabel
        '
        VbdcscoLabel.AutoSize = True
        VbdcscoLabel.Location = New System.Drawing.Point(416, 304)
        VbdcscoLabel.Name = "VbdcscoLabel"
        VbdcscoLabel.Size = New System.Drawing.Size(51, 13)
        VbdcscoLabel.TabIndex = 54
        VbdcscoLabel.Text = "vbdcsco:"
        '
        'BAIffLabel
        '
        BAIffLabel.AutoSize = True
        BAIffLabel.Location = New System.Drawing.Point(416, 330)
        BAIffLabel.Name = "BAIffLabel"
        BAIffLabel.Size = New System.Drawing.Size(33, 13)
        BAIffLabel.TabIndex = 56
        BAIffLabel.Text = "BAIff:"
        '
        'Dhek78bnIDLabel
        '
        Dhek78bnIDLabel.AutoSize = True
        Dhek78bnIDLabel.Location = New System.Drawing.Point(24, 300)
        Dhek78bnIDLabel.Name = "Dhek78bnIDLabel"
        Dhek78bnIDLabel.Size = New System.Drawing.Size(74, 13)
        Dhek78bnIDLabel.TabIndex = 58
        Dhek78bnIDLabel.Text = "Dhek78bn ID:"
        '
        'BHLIfe5nkLabel
        '
        BHLIfe5nkLabel.AutoSize = True
        BHLIfe5nkLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GPT1257jwpsenBindingSource, "cvcdvh", True))
        BHLIfe5nkLabel.Location = New System.Drawing.Point(24, 326)
        BHLIfe5nkLabel.Name = "BHLIfe5nkLabel"
        BHLIfe5nkLabel.Size = New System.Drawing.Size(61, 13)
        BHLIfe5nkLabel.TabIndex = 60
        BHLIfe5nkLabel.Text = "BHLIfe5nk:"
        '
        'CategoryLabel
        '
        CategoryLabel.AutoSize = True
        CategoryLabel.Location = New System.Drawing.Point(24, 352)
        CategoryLabel.Name = "CategoryLabel"
        CategoryLabel.Size = New System.Drawing.Size(52, 13)
        CategoryLabel.TabIndex = 62
        CategoryLabel.Text = "Category:"
        '
        'CiebiTDFkrLabel
        '
        CiebiTDFkrLabel.AutoSize = True
        CiebiTDFkrLabel.Location = New System.Drawing.Point(24, 378)
        CiebiTDFkrLabel.Name = "CiebiTDFkrLabel"
        CiebiTDFkrLabel.Size = New System.Drawing.Size(65, 13)
        CiebiTDFkrLabel.TabIndex = 64
        CiebiTDFkrLabel.Text = "ciebi TDFkr:"
        '
        'Jlbli546khbhiLabel
        '
        Jlbli546khbhiLabel.AutoSize = True
        Jlbli546khbhiLabel.Location = New System.Drawing.Point(24, 404)
        Jlbli546khbhiLabel.Name = "Jlbli546khbhiLabel"
        Jlbli546khbhiLabel.Size = New System.Drawing.Size(71, 13)
        Jlbli546khbhiLabel.TabIndex = 66
        Jlbli546khbhiLabel.Text = "Jlbli546khbhi:"
        '
        'DrugNameLabel
        '
        DrugNameLabel.AutoSize = True
        DrugNameLabel.Location = New System.Drawing.Point(24, 430)
        DrugNameLabel.Name = "DrugNameLabel"
        DrugNameLabel.Size = New System.Drawing.Size(64, 13)
        DrugNameLabel.TabIndex = 68
        DrugNameLabel.Text = "Drug Name:"
        '
        'Bfj26elfnLabel
        '
        Bfj26elfnLabel.AutoSize = True
        Bfj26elfnLabel.Location = New System.Drawing.Point(24, 456)
        Bfj26elfnLabel.Name = "Bfj26elfnLabel"
        Bfj26elfnLabel.Size = New System.Drawing.Size(50, 13)
        Bfj26elfnLabel.TabIndex = 70
        Bfj26elfnLabel.Text = "bfj26elfn:"
        '
        'Bvoof164Label
        '
        Bvoof164Label.AutoSize = True
        Bvoof164Label.Location = New System.Drawing.Point(24, 482)
        Bvoof164Label.Name = "Bvoof164Label"
        Bvoof164Label.Size = New System.Drawing.Size(55, 13)
        Bvoof164Label.TabIndex = 72
        Bvoof164Label.Text = "bvoof164:"
        '
        'Bfegf36Label
        '
        Bfegf36Label.AutoSize = True
        Bfegf36Label.Location = New System.Drawing.Point(24, 508)
        Bfegf36Label.Name = "Bfegf36Label"
        Bfegf36Label.Size = New System.Drawing.Size(46, 13)
        Bfegf36Label.TabIndex = 74
        Bfegf36Label.Text = "bfegf36:"
        '
        'FdvjbvjLabel
        '
        FdvjbvjLabel.AutoSize = True
        FdvjbvjLabel.Location = New System.Drawing.Point(263, 304)
        FdvjbvjLabel.Name = "FdvjbvjLabel"
        FdvjbvjLabel.Size = New System.Drawing.Size(41, 13)
        FdvjbvjLabel.TabIndex = 76
        FdvjbvjLabel.Text = "fdvjbvj:"
        '
        'VfdLabel
        '
        VfdLabel.AutoSize = True
        VfdLabel.Location = New System.Drawing.Point(263, 330)
        VfdLabel.Name = "VfdLabel"
        VfdLabel.Size = New System.Drawing.Size(25, 13)
        VfdLabel.TabIndex = 78
        VfdLabel.Text = "vfd:"
        '
        'VefeLabel
        '
        VefeLabel.AutoSize = True
        VefeLabel.Location = New System.Drawing.Point(263, 356)
        VefeLabel.Name = "VefeLabel"
        VefeLabel.Size = New System.Drawing.Size(31, 13)
        VefeLabel.TabIndex = 80
        VefeLabel.Text = "vefe:"
        '
        'EgetgLabel
        '
        EgetgLabel.AutoSize = True
        EgetgLabel.Location = New System.Drawing.Point(263, 382)
        EgetgLabel.Name = "EgetgLabel"
        EgetgLabel.Size = New System.Drawing.Size(37, 13)
        EgetgLabel.TabIndex = 82
        EgetgLabel.Text = "egetg:"
        '
        'VefgeLabel
        '
        VefgeLabel.AutoSize = True
        VefgeLabel.Location = New System.Drawing.Point(263, 408)
        VefgeLabel.Name = "VefgeLabel"
        VefgeLabel.Size = New System.Drawing.Size(37, 13)
        VefgeLabel.TabIndex = 84
        VefgeLabel.Text = "vefge:"
        '
        'DnkbgLabel
        '
        DnkbgLabel.AutoSize = True
        DnkbgLabel.Location = New System.Drawing.Point(57, 31)
        DnkbgLabel.Name = "DnkbgLabel"
        DnkbgLabel.Size = New System.Drawing.Size(40, 13)
        DnkbgLabel.TabIndex = 86
        DnkbgLabel.Text = "dnkbg:"
        '
        'BjdbfjdfLabel
        '
        BjdbfjdfLabel.AutoSize = True
        BjdbfjdfLabel.Location = New System.Drawing.Point(46, 273)
        BjdbfjdfLabel.Name = "BjdbfjdfLabel"
        BjdbfjdfLabel.Size = New System.Drawing.Size(44, 13)
        BjdbfjdfLabel.TabIndex = 88
        BjdbfjdfLabel.Text = "bjdbfjdf:"
        '
        'BfvvfhLabel
        '
        BfvvfhLabel.AutoSize = True
        BfvvfhLabel.Location = New System.Drawing.Point(45, 15)
        BfvvfhLabel.Name = "BfvvfhLabel"
        BfvvfhLabel.Size = New System.Drawing.Size(40, 13)
        BfvvfhLabel.TabIndex = 90
        BfvvfhLabel.Text = "bfvvfh:"
        '
        'BjcbjbfjLabel
        '
        BjcbjbfjLabel.AutoSize = True
        BjcbjbfjLabel.Location = New System.Drawing.Point(20, 271)
        BjcbjbfjLabel.Name = "BjcbjbfjLabel"
        BjcbjbfjLabel.Size = New System.Drawing.Size(43, 13)
        BjcbjbfjLabel.TabIndex = 92
        BjcbjbfjLabel.Text = "bjcbjbfj:"
        '
        'JdbjfbsdjfLabel
        '
        JdbjfbsdjfLabel.AutoSize = True
        JdbjfbsdjfLabel.Location = New System.Drawing.Point(17, 187)
        JdbjfbsdjfLabel.Name = "JdbjfbsdjfLabel"
        JdbjfbsdjfLabel.Size = New System.Drawing.Size(51, 13)
        JdbjfbsdjfLabel.TabIndex = 94
        JdbjfbsdjfLabel.Text = "jdbjfbsdjf:"
        '
        'BjvbjbfdjgLabel
        '
        BjvbjbfdjgLabel.AutoSize = True
        BjvbjbfdjgLabel.Location = New System.Drawing.Point(34, 17)
        BjvbjbfdjgLabel.Name = "BjvbjbfdjgLabel"
        BjvbjbfdjgLabel.Size = New System.Drawing.Size(55, 13)
        BjvbjbfdjgLabel.TabIndex = 96
        BjvbjbfdjgLabel.Text = "bjvbjbfdjg:"
        '
        'CvcdvhLabel
        '
        CvcdvhLabel.AutoSize = True
        CvcdvhLabel.Location = New System.Drawing.Point(13, 348)
        CvcdvhLabel.Name = "CvcdvhLabel"
        CvcdvhLabel.Size = New System.Drawing.Size(46, 13)
        CvcdvhLabel.TabIndex = 98
        CvcdvhLabel.Text = "cvcdvh:"
        '
        'BdvdshvhLabel
        '
        BdvdshvhLabel.AutoSize = True
        BdvdshvhLabel.Location = New System.Drawing.Point(12, 157)
        BdvdshvhLabel.Name = "BdvdshvhLabel"
        BdvdshvhLabel.Size = New System.Drawing.Size(57, 13)
        BdvdshvhLabel.TabIndex = 100
        BdvdshvhLabel.Text = "bdvdshvh:"
        '
        'GffdgfdgLabel
        '
        GffdgfdgLabel.AutoSize = True
        GffdgfdgLabel.Location = New System.Drawing.Point(14, 59)
        GffdgfdgLabel.Name = "GffdgfdgLabel"
        GffdgfdgLabel.Size = New System.Drawing.Size(49, 13)
        GffdgfdgLabel.TabIndex = 102
        GffdgfdgLabel.Text = "gffdgfdg:"
        '
        'Label24
        '
        Label24.AutoSize = True
        Label24.Location = New System.Drawing.Point(27, 27)
        Label24.Name = "Label24"
        Label24.Size = New System.Drawing.Size(50, 13)
        Label24.TabIndex = 0
        Label24.Text = "dsvbsbg:"
        '
        'Label28
        '
        Label28.AutoSize = True
        Label28.Location = New System.Drawing.Point(27, 53)
        Label28.Name = "Label28"
        Label28.Size = New System.Drawing.Size(28, 13)
        Label28.TabIndex = 2
        Label28.Text = "vfvf:"
        '
        'Label29
        '
        Label29.AutoSize = True
        Label29.Location = New System.Drawing.Point(27, 79)
        Label29.Name = "Label29"
        Label29.Size = New System.Drawing.Size(43, 13)
        Label29.TabIndex = 4
        Label29.Text = "e3gefv:"
        '
        'Label30
        '
        Label30.AutoSize = True
        Label30.Location = New System.Drawing.Point(27, 105)
        Label30.Name = "Label30"
        Label30.Size = New System.Drawing.Size(46, 13)
        Label30.TabIndex = 6
        Label30.Text = "veggvd:"
        '
        'Label31
        '
        Label31.AutoSize = True
        Label31.Location = New System.Drawing.Point(27, 131)
        Label31.Name = "Label31"
        Label31.Size = New System.Drawing.Size(46, 13)
        Label31.TabIndex = 8
        Label31.Text = "tehbfdv:"
        '
        'Label32
        '
        Label32.AutoSize = True
        Label32.Location = New System.Drawing.Point(27, 157)
        Label32.Name = "Label32"
        Label32.Size = New System.Drawing.Size(46, 13)
        Label32.TabIndex = 10
        Label32.Text = "bqetbdf:"
        '
        'Label33
        '
        Label33.AutoSize = True
        Label33.Location = New System.Drawing.Point(27, 183)
        Label33.Name = "Label33"
        Label33.Size = New System.Drawing.Size(52, 13)
        Label33.TabIndex = 12
        Label33.Text = "ebeqgdv:"
        '
        'Label34
        '
        Label34.AutoSize = True
        Label34.Location = New System.Drawing.Point(27, 209)
        Label34.Name = "Label34"
        Label34.Size = New System.Drawing.Size(39, 13)
        Label34.TabIndex = 14
        Label34.Text = "egdvx:"
        '
        'Label35
        '
        Label35.AutoSize = True
        Label35.Location = New System.Drawing.Point(23, 33)
        Label35.Name = "Label35"
        Label35.Size = New System.Drawing.Size(44, 13)
        Label35.TabIndex = 0
        Label35.Text = "didhvid:"
        '
        'Label36
        '
        Label36.AutoSize = True
        Label36.Location = New System.Drawing.Point(23, 59)
        Label36.Name = "Label36"
        Label36.Size = New System.Drawing.Size(46, 13)
        Label36.TabIndex = 2
        Label36.Text = "ebbdne:"
        '
        'Label37
        '
        Label37.AutoSize = True
        Label37.Location = New System.Drawing.Point(23, 85)
        Label37.Name = "Label37"
        Label37.Size = New System.Drawing.Size(36, 13)
        Label37.TabIndex = 4
        Label37.Text = "vevie:"
        '
        'Label38
        '
        Label38.AutoSize = True
        Label38.Location = New System.Drawing.Point(23, 111)
        Label38.Name = "Label38"
        Label38.Size = New System.Drawing.Size(41, 13)
        Label38.TabIndex = 6
        Label38.Text = "bteidbj:"
        '
        'Label39
        '
        Label39.AutoSize = True
        Label39.Location = New System.Drawing.Point(23, 137)
        Label39.Name = "Label39"
        Label39.Size = New System.Drawing.Size(46, 13)
        Label39.TabIndex = 8
        Label39.Text = "vndove:"
        '
        'Label40
        '
        Label40.AutoSize = True
        Label40.Location = New System.Drawing.Point(23, 163)
        Label40.Name = "Label40"
        Label40.Size = New System.Drawing.Size(28, 13)
        Label40.TabIndex = 10
        Label40.Text = "bae:"
        '
        'Label41
        '
        Label41.AutoSize = True
        Label41.Location = New System.Drawing.Point(23, 189)
        Label41.Name = "Label41"
        Label41.Size = New System.Drawing.Size(40, 13)
        Label41.TabIndex = 12
        Label41.Text = "vbege:"
        '
        'Label42
        '
        Label42.AutoSize = True
        Label42.Location = New System.Drawing.Point(23, 215)
        Label42.Name = "Label42"
        Label42.Size = New System.Drawing.Size(42, 13)
        Label42.TabIndex = 14
        Label42.Text = "ntwndf:"
        '
        'BOCDBindingSource
        '
        Me.BOCDBindingSource.DataMember = "BOCD"
        Me.BOCDBindingSource.DataSource = Me.CVSVKDataSet
        '
        'BOCDTableAdapter
        '
        Me.BOCDTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AWTGG25nkvbfTableAdapter = Me.AWTGG25nkvbfTableAdapter
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BOCDTableAdapter = Me.BOCDTableAdapter
        Me.TableAdapterManager.bwowtTableAdapter = Nothing
        Me.TableAdapterManager.DJTooP279LKTableAdapter = Nothing
        Me.TableAdapterManager.fvhjbfhTableAdapter = Nothing
        Me.TableAdapterManager.GDggTableAdapter = Nothing
        Me.TableAdapterManager.GPT1257jwpsenTableAdapter = Nothing
        Me.TableAdapterManager.hzcviTableAdapter = Me.HzcviTableAdapter
        Me.TableAdapterManager.KsWesaj99KTableAdapter = Nothing
        Me.TableAdapterManager.NOGDcgw_TableAdapter = Nothing
        Me.TableAdapterManager.OhfeiTableAdapter = Nothing
        Me.TableAdapterManager.sdbfgtTableAdapter = Nothing
        Me.TableAdapterManager.SdnwqiTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = OnlineGPATSoft.CVSVKDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.VCFSTableAdapter = Me.VCFSTableAdapter
        Me.TableAdapterManager.vdsjvbvTableAdapter = Nothing
        '
        'AWTGG25nkvbfTableAdapter
        '
        Me.AWTGG25nkvbfTableAdapter.ClearBeforeFill = True
        '
        'HzcviTableAdapter
        '
        Me.HzcviTableAdapter.ClearBeforeFill = True
        '
        'VCFSTableAdapter
        '
        Me.VCFSTableAdapter.ClearBeforeFill = True
        '
        'VCFSBindingSource
        '
        Me.VCFSBindingSource.DataMember = "VCFS"
        Me.VCFSBindingSource.DataSource = Me.CVSVKDataSet
        '
        'AWTGG25nkvbfBindingSource
        '
        Me.AWTGG25nkvbfBindingSource.DataMember = "AWTGG25nkvbf"
        Me.AWTGG25nkvbfBindingSource.DataSource = Me.CVSVKDataSet
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.Gray
        Me.Panel18.Controls.Add(Me.txtN)
        Me.Panel18.Controls.Add(Me.ComboBox11)
        Me.Panel18.Controls.Add(Me.txtCn)
        Me.Panel18.Controls.Add(Me.ComboBox7)
        Me.Panel18.Controls.Add(Me.ComboBox4)
        Me.Panel18.Controls.Add(Me.ComboBox2)
        Me.Panel18.Controls.Add(Me.ComboBox1)
        Me.Panel18.Controls.Add(Me.Panel6)
        Me.Panel18.Controls.Add(Me.Panel3)
        Me.Panel18.Controls.Add(Me.Panel10)
        Me.Panel18.Controls.Add(Me.Panel2)
        Me.Panel18.Controls.Add(Me.PictureBox6)
        Me.Panel18.Controls.Add(Me.PictureBox3)
        Me.Panel18.Controls.Add(Me.ComboBox12)
        Me.Panel18.Controls.Add(Me.ComboBox9)
        Me.Panel18.Controls.Add(Me.Cnelfcveo516dTextBox)
        Me.Panel18.Controls.Add(Me.ComboBox13)
        Me.Panel18.Controls.Add(Me.RichTextBox1)
        Me.Panel18.Controls.Add(Me.Panel1)
        Me.Panel18.Location = New System.Drawing.Point(-2, 37)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(245, 409)
        Me.Panel18.TabIndex = 131
        '
        'txtN
        '
        Me.txtN.Location = New System.Drawing.Point(288, 281)
        Me.txtN.Name = "txtN"
        Me.txtN.Size = New System.Drawing.Size(94, 20)
        Me.txtN.TabIndex = 319
        '
        'ComboBox11
        '
        Me.ComboBox11.DataSource = Me.BOCDBindingSource
        Me.ComboBox11.DisplayMember = "fsgfbd"
        Me.ComboBox11.FormattingEnabled = True
        Me.ComboBox11.Location = New System.Drawing.Point(330, 281)
        Me.ComboBox11.Name = "ComboBox11"
        Me.ComboBox11.Size = New System.Drawing.Size(10, 21)
        Me.ComboBox11.TabIndex = 318
        Me.ComboBox11.ValueMember = "bteidbj"
        '
        'txtCn
        '
        Me.txtCn.Location = New System.Drawing.Point(280, 273)
        Me.txtCn.Name = "txtCn"
        Me.txtCn.Size = New System.Drawing.Size(94, 20)
        Me.txtCn.TabIndex = 317
        '
        'ComboBox7
        '
        Me.ComboBox7.DataSource = Me.BOCDBindingSource
        Me.ComboBox7.DisplayMember = "ebbdne"
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Location = New System.Drawing.Point(320, 273)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(15, 21)
        Me.ComboBox7.TabIndex = 316
        Me.ComboBox7.ValueMember = "vbege"
        '
        'ComboBox4
        '
        Me.ComboBox4.DataSource = Me.BOCDBindingSource
        Me.ComboBox4.DisplayMember = "ntwndf"
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Location = New System.Drawing.Point(275, 281)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox4.TabIndex = 315
        Me.ComboBox4.ValueMember = "vbege"
        '
        'ComboBox2
        '
        Me.ComboBox2.DataSource = Me.BOCDBindingSource
        Me.ComboBox2.DisplayMember = "ntwndf"
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(267, 273)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox2.TabIndex = 314
        Me.ComboBox2.ValueMember = "vbege"
        '
        'ComboBox1
        '
        Me.ComboBox1.DataSource = Me.BOCDBindingSource
        Me.ComboBox1.DisplayMember = "bteidbj"
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(322, 273)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(10, 21)
        Me.ComboBox1.TabIndex = 313
        Me.ComboBox1.ValueMember = "ebbdne"
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.MembAddTextBox)
        Me.Panel6.Controls.Add(Me.MembNameTextBox)
        Me.Panel6.Controls.Add(Me.txtMin)
        Me.Panel6.Controls.Add(Me.TxtH)
        Me.Panel6.Controls.Add(Me.txtMo)
        Me.Panel6.Controls.Add(Me.txtDt)
        Me.Panel6.Controls.Add(Me.TextBox29)
        Me.Panel6.Controls.Add(Me.TextBox28)
        Me.Panel6.Controls.Add(Me.TextBox27)
        Me.Panel6.Controls.Add(Me.GroupBox2)
        Me.Panel6.Controls.Add(Me.GroupBox1)
        Me.Panel6.Location = New System.Drawing.Point(338, 294)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(10, 10)
        Me.Panel6.TabIndex = 312
        '
        'MembAddTextBox
        '
        Me.MembAddTextBox.Location = New System.Drawing.Point(22, 158)
        Me.MembAddTextBox.Name = "MembAddTextBox"
        Me.MembAddTextBox.Size = New System.Drawing.Size(100, 20)
        Me.MembAddTextBox.TabIndex = 110
        '
        'MembNameTextBox
        '
        Me.MembNameTextBox.Location = New System.Drawing.Point(22, 132)
        Me.MembNameTextBox.Name = "MembNameTextBox"
        Me.MembNameTextBox.Size = New System.Drawing.Size(100, 20)
        Me.MembNameTextBox.TabIndex = 107
        '
        'txtMin
        '
        Me.txtMin.Location = New System.Drawing.Point(22, 106)
        Me.txtMin.Name = "txtMin"
        Me.txtMin.Size = New System.Drawing.Size(100, 20)
        Me.txtMin.TabIndex = 61
        '
        'TxtH
        '
        Me.TxtH.Location = New System.Drawing.Point(22, 80)
        Me.TxtH.Name = "TxtH"
        Me.TxtH.Size = New System.Drawing.Size(100, 20)
        Me.TxtH.TabIndex = 60
        '
        'txtMo
        '
        Me.txtMo.Location = New System.Drawing.Point(22, 49)
        Me.txtMo.Name = "txtMo"
        Me.txtMo.Size = New System.Drawing.Size(100, 20)
        Me.txtMo.TabIndex = 59
        '
        'txtDt
        '
        Me.txtDt.Location = New System.Drawing.Point(22, 23)
        Me.txtDt.Name = "txtDt"
        Me.txtDt.Size = New System.Drawing.Size(100, 20)
        Me.txtDt.TabIndex = 58
        '
        'TextBox29
        '
        Me.TextBox29.Location = New System.Drawing.Point(22, 238)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(100, 20)
        Me.TextBox29.TabIndex = 56
        '
        'TextBox28
        '
        Me.TextBox28.Location = New System.Drawing.Point(20, 212)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(100, 20)
        Me.TextBox28.TabIndex = 55
        '
        'TextBox27
        '
        Me.TextBox27.Location = New System.Drawing.Point(20, 186)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(100, 20)
        Me.TextBox27.TabIndex = 54
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Label24)
        Me.GroupBox2.Controls.Add(Me.TextBox74)
        Me.GroupBox2.Controls.Add(Label28)
        Me.GroupBox2.Controls.Add(Me.TextBox75)
        Me.GroupBox2.Controls.Add(Label29)
        Me.GroupBox2.Controls.Add(Me.TextBox76)
        Me.GroupBox2.Controls.Add(Label30)
        Me.GroupBox2.Controls.Add(Me.TextBox77)
        Me.GroupBox2.Controls.Add(Label31)
        Me.GroupBox2.Controls.Add(Me.TextBox78)
        Me.GroupBox2.Controls.Add(Me.Label43)
        Me.GroupBox2.Controls.Add(Label32)
        Me.GroupBox2.Controls.Add(Me.TextBox79)
        Me.GroupBox2.Controls.Add(Label33)
        Me.GroupBox2.Controls.Add(Me.TextBox80)
        Me.GroupBox2.Controls.Add(Label34)
        Me.GroupBox2.Controls.Add(Me.TextBox81)
        Me.GroupBox2.Location = New System.Drawing.Point(33, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(18, 20)
        Me.GroupBox2.TabIndex = 115
        Me.GroupBox2.TabStop = False
        '
        'TextBox74
        '
        Me.TextBox74.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VCFSBindingSource, "dsvbsbg", True))
        Me.TextBox74.Location = New System.Drawing.Point(85, 24)
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New System.Drawing.Size(100, 20)
        Me.TextBox74.TabIndex = 1
        '
        'TextBox75
        '
        Me.TextBox75.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VCFSBindingSource, "vfvf", True))
        Me.TextBox75.Location = New System.Drawing.Point(85, 50)
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Size = New System.Drawing.Size(100, 20)
        Me.TextBox75.TabIndex = 3
        '
        'TextBox76
        '
        Me.TextBox76.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VCFSBindingSource, "e3gefv", True))
        Me.TextBox76.Location = New System.Drawing.Point(85, 76)
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New System.Drawing.Size(100, 20)
        Me.TextBox76.TabIndex = 5
        '
        'TextBox77
        '
        Me.TextBox77.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VCFSBindingSource, "veggvd", True))
        Me.TextBox77.Location = New System.Drawing.Point(85, 102)
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Size = New System.Drawing.Size(100, 20)
        Me.TextBox77.TabIndex = 7
        '
        'TextBox78
        '
        Me.TextBox78.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VCFSBindingSource, "tehbfdv", True))
        Me.TextBox78.Location = New System.Drawing.Point(85, 128)
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New System.Drawing.Size(100, 20)
        Me.TextBox78.TabIndex = 9
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(-13, 4)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(45, 13)
        Me.Label43.TabIndex = 140
        Me.Label43.Text = "Label43"
        '
        'TextBox79
        '
        Me.TextBox79.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VCFSBindingSource, "bqetbdf", True))
        Me.TextBox79.Location = New System.Drawing.Point(85, 154)
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New System.Drawing.Size(100, 20)
        Me.TextBox79.TabIndex = 11
        '
        'TextBox80
        '
        Me.TextBox80.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VCFSBindingSource, "ebeqgdv", True))
        Me.TextBox80.Location = New System.Drawing.Point(85, 180)
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New System.Drawing.Size(100, 20)
        Me.TextBox80.TabIndex = 13
        '
        'TextBox81
        '
        Me.TextBox81.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VCFSBindingSource, "egdvx", True))
        Me.TextBox81.Location = New System.Drawing.Point(85, 206)
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.Size = New System.Drawing.Size(100, 20)
        Me.TextBox81.TabIndex = 15
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Label35)
        Me.GroupBox1.Controls.Add(Me.TextBox82)
        Me.GroupBox1.Controls.Add(Label36)
        Me.GroupBox1.Controls.Add(Me.TextBox83)
        Me.GroupBox1.Controls.Add(Label37)
        Me.GroupBox1.Controls.Add(Me.TextBox84)
        Me.GroupBox1.Controls.Add(Label38)
        Me.GroupBox1.Controls.Add(Me.TextBox85)
        Me.GroupBox1.Controls.Add(Label39)
        Me.GroupBox1.Controls.Add(Me.TextBox86)
        Me.GroupBox1.Controls.Add(Label40)
        Me.GroupBox1.Controls.Add(Me.TextBox87)
        Me.GroupBox1.Controls.Add(Label41)
        Me.GroupBox1.Controls.Add(Me.TextBox88)
        Me.GroupBox1.Controls.Add(Label42)
        Me.GroupBox1.Controls.Add(Me.TextBox89)
        Me.GroupBox1.Location = New System.Drawing.Point(103, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(17, 20)
        Me.GroupBox1.TabIndex = 114
        Me.GroupBox1.TabStop = False
        '
        'TextBox82
        '
        Me.TextBox82.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BOCDBindingSource, "didhvid", True))
        Me.TextBox82.Location = New System.Drawing.Point(75, 30)
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.Size = New System.Drawing.Size(100, 20)
        Me.TextBox82.TabIndex = 1
        '
        'TextBox83
        '
        Me.TextBox83.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BOCDBindingSource, "ebbdne", True))
        Me.TextBox83.Location = New System.Drawing.Point(75, 56)
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.Size = New System.Drawing.Size(100, 20)
        Me.TextBox83.TabIndex = 3
        '
        'TextBox84
        '
        Me.TextBox84.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BOCDBindingSource, "vevie", True))
        Me.TextBox84.Location = New System.Drawing.Point(75, 82)
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.Size = New System.Drawing.Size(100, 20)
        Me.TextBox84.TabIndex = 5
        '
        'TextBox85
        '
        Me.TextBox85.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BOCDBindingSource, "bteidbj", True))
        Me.TextBox85.Location = New System.Drawing.Point(75, 108)
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.Size = New System.Drawing.Size(100, 20)
        Me.TextBox85.TabIndex = 7
        '
        'TextBox86
        '
        Me.TextBox86.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BOCDBindingSource, "vndove", True))
        Me.TextBox86.Location = New System.Drawing.Point(75, 134)
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.Size = New System.Drawing.Size(100, 20)
        Me.TextBox86.TabIndex = 9
        '
        'TextBox87
        '
        Me.TextBox87.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BOCDBindingSource, "bae", True))
        Me.TextBox87.Location = New System.Drawing.Point(75, 160)
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.Size = New System.Drawing.Size(100, 20)
        Me.TextBox87.TabIndex = 11
        '
        'TextBox88
        '
        Me.TextBox88.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BOCDBindingSource, "vbege", True))
        Me.TextBox88.Location = New System.Drawing.Point(75, 186)
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.Size = New System.Drawing.Size(100, 20)
        Me.TextBox88.TabIndex = 13
        '
        'TextBox89
        '
        Me.TextBox89.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BOCDBindingSource, "ntwndf", True))
        Me.TextBox89.Location = New System.Drawing.Point(75, 212)
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.Size = New System.Drawing.Size(100, 20)
        Me.TextBox89.TabIndex = 15
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.TextBox40)
        Me.Panel3.Controls.Add(Me.TextBox61)
        Me.Panel3.Controls.Add(Me.TextBox62)
        Me.Panel3.Controls.Add(Me.TextBox63)
        Me.Panel3.Controls.Add(Me.TextBox64)
        Me.Panel3.Controls.Add(Me.TextBox65)
        Me.Panel3.Controls.Add(Me.TextBox66)
        Me.Panel3.Controls.Add(Me.TextBox67)
        Me.Panel3.Controls.Add(Me.TextBox68)
        Me.Panel3.Controls.Add(Me.TextBox69)
        Me.Panel3.Controls.Add(Me.TextBox70)
        Me.Panel3.Controls.Add(Me.TextBox57)
        Me.Panel3.Controls.Add(Me.TextBox60)
        Me.Panel3.Controls.Add(Me.TextBox51)
        Me.Panel3.Controls.Add(Me.TextBox52)
        Me.Panel3.Controls.Add(Me.TextBox53)
        Me.Panel3.Controls.Add(Me.TextBox54)
        Me.Panel3.Controls.Add(Me.TextBox55)
        Me.Panel3.Controls.Add(Me.TextBox56)
        Me.Panel3.Controls.Add(Me.TextBox58)
        Me.Panel3.Controls.Add(Me.TextBox59)
        Me.Panel3.Controls.Add(Me.TextBox31)
        Me.Panel3.Controls.Add(Me.TextBox32)
        Me.Panel3.Controls.Add(Me.TextBox33)
        Me.Panel3.Controls.Add(Me.TextBox34)
        Me.Panel3.Controls.Add(Me.TextBox35)
        Me.Panel3.Controls.Add(Me.TextBox36)
        Me.Panel3.Controls.Add(Me.TextBox37)
        Me.Panel3.Controls.Add(Me.TextBox38)
        Me.Panel3.Controls.Add(Me.TextBox39)
        Me.Panel3.Controls.Add(Me.txtBlank1)
        Me.Panel3.Controls.Add(Me.TextBox41)
        Me.Panel3.Controls.Add(Me.TextBox42)
        Me.Panel3.Controls.Add(Me.TextBox43)
        Me.Panel3.Controls.Add(Me.TextBox44)
        Me.Panel3.Controls.Add(Me.TextBox45)
        Me.Panel3.Controls.Add(Me.TextBox46)
        Me.Panel3.Controls.Add(Me.TextBox47)
        Me.Panel3.Controls.Add(Me.TextBox48)
        Me.Panel3.Controls.Add(Me.TextBox49)
        Me.Panel3.Controls.Add(Me.TextBox50)
        Me.Panel3.Controls.Add(Me.txtTime5)
        Me.Panel3.Controls.Add(Me.txtTime4)
        Me.Panel3.Controls.Add(Me.txtTime3)
        Me.Panel3.Controls.Add(Me.txtTime2)
        Me.Panel3.Controls.Add(Me.txtTime1)
        Me.Panel3.Location = New System.Drawing.Point(321, 278)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(12, 10)
        Me.Panel3.TabIndex = 311
        '
        'TextBox40
        '
        Me.TextBox40.Location = New System.Drawing.Point(496, 138)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(25, 20)
        Me.TextBox40.TabIndex = 108
        '
        'TextBox61
        '
        Me.TextBox61.Location = New System.Drawing.Point(128, 198)
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New System.Drawing.Size(31, 20)
        Me.TextBox61.TabIndex = 97
        '
        'TextBox62
        '
        Me.TextBox62.Location = New System.Drawing.Point(164, 198)
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New System.Drawing.Size(31, 20)
        Me.TextBox62.TabIndex = 98
        '
        'TextBox63
        '
        Me.TextBox63.Location = New System.Drawing.Point(202, 198)
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New System.Drawing.Size(31, 20)
        Me.TextBox63.TabIndex = 99
        '
        'TextBox64
        '
        Me.TextBox64.Location = New System.Drawing.Point(239, 198)
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New System.Drawing.Size(31, 20)
        Me.TextBox64.TabIndex = 100
        '
        'TextBox65
        '
        Me.TextBox65.Location = New System.Drawing.Point(283, 197)
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New System.Drawing.Size(31, 20)
        Me.TextBox65.TabIndex = 101
        '
        'TextBox66
        '
        Me.TextBox66.Location = New System.Drawing.Point(316, 198)
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New System.Drawing.Size(31, 20)
        Me.TextBox66.TabIndex = 102
        '
        'TextBox67
        '
        Me.TextBox67.Location = New System.Drawing.Point(353, 198)
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New System.Drawing.Size(31, 20)
        Me.TextBox67.TabIndex = 103
        '
        'TextBox68
        '
        Me.TextBox68.Location = New System.Drawing.Point(390, 198)
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New System.Drawing.Size(31, 20)
        Me.TextBox68.TabIndex = 104
        '
        'TextBox69
        '
        Me.TextBox69.Location = New System.Drawing.Point(427, 198)
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New System.Drawing.Size(31, 20)
        Me.TextBox69.TabIndex = 105
        '
        'TextBox70
        '
        Me.TextBox70.Location = New System.Drawing.Point(464, 197)
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New System.Drawing.Size(31, 20)
        Me.TextBox70.TabIndex = 106
        '
        'TextBox57
        '
        Me.TextBox57.Location = New System.Drawing.Point(350, 171)
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New System.Drawing.Size(29, 20)
        Me.TextBox57.TabIndex = 95
        '
        'TextBox60
        '
        Me.TextBox60.Location = New System.Drawing.Point(459, 172)
        Me.TextBox60.MaxLength = 1
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New System.Drawing.Size(31, 20)
        Me.TextBox60.TabIndex = 82
        '
        'TextBox51
        '
        Me.TextBox51.Location = New System.Drawing.Point(127, 172)
        Me.TextBox51.MaxLength = 1
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New System.Drawing.Size(31, 20)
        Me.TextBox51.TabIndex = 83
        '
        'TextBox52
        '
        Me.TextBox52.Location = New System.Drawing.Point(165, 172)
        Me.TextBox52.MaxLength = 1
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New System.Drawing.Size(31, 20)
        Me.TextBox52.TabIndex = 84
        '
        'TextBox53
        '
        Me.TextBox53.Location = New System.Drawing.Point(202, 172)
        Me.TextBox53.MaxLength = 1
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New System.Drawing.Size(31, 20)
        Me.TextBox53.TabIndex = 85
        '
        'TextBox54
        '
        Me.TextBox54.Location = New System.Drawing.Point(243, 172)
        Me.TextBox54.MaxLength = 1
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New System.Drawing.Size(31, 20)
        Me.TextBox54.TabIndex = 86
        '
        'TextBox55
        '
        Me.TextBox55.Location = New System.Drawing.Point(278, 171)
        Me.TextBox55.MaxLength = 1
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New System.Drawing.Size(31, 20)
        Me.TextBox55.TabIndex = 87
        '
        'TextBox56
        '
        Me.TextBox56.Location = New System.Drawing.Point(312, 171)
        Me.TextBox56.MaxLength = 1
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New System.Drawing.Size(32, 20)
        Me.TextBox56.TabIndex = 88
        '
        'TextBox58
        '
        Me.TextBox58.Location = New System.Drawing.Point(385, 172)
        Me.TextBox58.MaxLength = 1
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New System.Drawing.Size(31, 20)
        Me.TextBox58.TabIndex = 90
        '
        'TextBox59
        '
        Me.TextBox59.Location = New System.Drawing.Point(422, 172)
        Me.TextBox59.MaxLength = 1
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New System.Drawing.Size(31, 20)
        Me.TextBox59.TabIndex = 91
        '
        'TextBox31
        '
        Me.TextBox31.Location = New System.Drawing.Point(124, 98)
        Me.TextBox31.MaxLength = 1
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(31, 20)
        Me.TextBox31.TabIndex = 62
        '
        'TextBox32
        '
        Me.TextBox32.Location = New System.Drawing.Point(163, 98)
        Me.TextBox32.MaxLength = 1
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(31, 20)
        Me.TextBox32.TabIndex = 63
        '
        'TextBox33
        '
        Me.TextBox33.Location = New System.Drawing.Point(201, 98)
        Me.TextBox33.MaxLength = 1
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(31, 20)
        Me.TextBox33.TabIndex = 64
        '
        'TextBox34
        '
        Me.TextBox34.Location = New System.Drawing.Point(238, 98)
        Me.TextBox34.MaxLength = 1
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(31, 20)
        Me.TextBox34.TabIndex = 65
        '
        'TextBox35
        '
        Me.TextBox35.Location = New System.Drawing.Point(275, 98)
        Me.TextBox35.MaxLength = 1
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(31, 20)
        Me.TextBox35.TabIndex = 66
        '
        'TextBox36
        '
        Me.TextBox36.Location = New System.Drawing.Point(312, 98)
        Me.TextBox36.MaxLength = 1
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(31, 20)
        Me.TextBox36.TabIndex = 67
        '
        'TextBox37
        '
        Me.TextBox37.Location = New System.Drawing.Point(349, 98)
        Me.TextBox37.MaxLength = 1
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(31, 20)
        Me.TextBox37.TabIndex = 68
        '
        'TextBox38
        '
        Me.TextBox38.Location = New System.Drawing.Point(385, 98)
        Me.TextBox38.MaxLength = 1
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(31, 20)
        Me.TextBox38.TabIndex = 69
        '
        'TextBox39
        '
        Me.TextBox39.Location = New System.Drawing.Point(422, 98)
        Me.TextBox39.MaxLength = 1
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(31, 20)
        Me.TextBox39.TabIndex = 70
        '
        'txtBlank1
        '
        Me.txtBlank1.BackColor = System.Drawing.SystemColors.HotTrack
        Me.txtBlank1.Location = New System.Drawing.Point(496, 98)
        Me.txtBlank1.MaxLength = 1
        Me.txtBlank1.Name = "txtBlank1"
        Me.txtBlank1.Size = New System.Drawing.Size(31, 20)
        Me.txtBlank1.TabIndex = 71
        '
        'TextBox41
        '
        Me.TextBox41.Location = New System.Drawing.Point(124, 138)
        Me.TextBox41.MaxLength = 1
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(31, 20)
        Me.TextBox41.TabIndex = 72
        '
        'TextBox42
        '
        Me.TextBox42.Location = New System.Drawing.Point(164, 138)
        Me.TextBox42.MaxLength = 1
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(31, 20)
        Me.TextBox42.TabIndex = 73
        '
        'TextBox43
        '
        Me.TextBox43.Location = New System.Drawing.Point(202, 138)
        Me.TextBox43.MaxLength = 1
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(31, 20)
        Me.TextBox43.TabIndex = 74
        '
        'TextBox44
        '
        Me.TextBox44.Location = New System.Drawing.Point(239, 138)
        Me.TextBox44.MaxLength = 1
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(31, 20)
        Me.TextBox44.TabIndex = 75
        '
        'TextBox45
        '
        Me.TextBox45.Location = New System.Drawing.Point(280, 138)
        Me.TextBox45.MaxLength = 1
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(31, 20)
        Me.TextBox45.TabIndex = 76
        '
        'TextBox46
        '
        Me.TextBox46.Location = New System.Drawing.Point(315, 137)
        Me.TextBox46.MaxLength = 1
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New System.Drawing.Size(31, 20)
        Me.TextBox46.TabIndex = 77
        '
        'TextBox47
        '
        Me.TextBox47.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox47.Location = New System.Drawing.Point(349, 137)
        Me.TextBox47.MaxLength = 1
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(31, 20)
        Me.TextBox47.TabIndex = 78
        '
        'TextBox48
        '
        Me.TextBox48.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox48.Location = New System.Drawing.Point(385, 138)
        Me.TextBox48.MaxLength = 1
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(31, 20)
        Me.TextBox48.TabIndex = 79
        '
        'TextBox49
        '
        Me.TextBox49.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox49.Location = New System.Drawing.Point(422, 137)
        Me.TextBox49.MaxLength = 1
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New System.Drawing.Size(31, 20)
        Me.TextBox49.TabIndex = 80
        '
        'TextBox50
        '
        Me.TextBox50.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox50.Location = New System.Drawing.Point(459, 138)
        Me.TextBox50.MaxLength = 1
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New System.Drawing.Size(31, 20)
        Me.TextBox50.TabIndex = 81
        '
        'txtTime5
        '
        Me.txtTime5.Location = New System.Drawing.Point(397, 54)
        Me.txtTime5.Name = "txtTime5"
        Me.txtTime5.Size = New System.Drawing.Size(111, 20)
        Me.txtTime5.TabIndex = 53
        '
        'txtTime4
        '
        Me.txtTime4.Location = New System.Drawing.Point(268, 54)
        Me.txtTime4.Name = "txtTime4"
        Me.txtTime4.Size = New System.Drawing.Size(111, 20)
        Me.txtTime4.TabIndex = 52
        '
        'txtTime3
        '
        Me.txtTime3.Location = New System.Drawing.Point(139, 54)
        Me.txtTime3.Name = "txtTime3"
        Me.txtTime3.Size = New System.Drawing.Size(111, 20)
        Me.txtTime3.TabIndex = 51
        '
        'txtTime2
        '
        Me.txtTime2.Location = New System.Drawing.Point(10, 54)
        Me.txtTime2.Name = "txtTime2"
        Me.txtTime2.Size = New System.Drawing.Size(111, 20)
        Me.txtTime2.TabIndex = 50
        '
        'txtTime1
        '
        Me.txtTime1.Location = New System.Drawing.Point(10, 11)
        Me.txtTime1.Name = "txtTime1"
        Me.txtTime1.Size = New System.Drawing.Size(129, 20)
        Me.txtTime1.TabIndex = 5
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.txtPK4)
        Me.Panel10.Controls.Add(Me.txtPK3)
        Me.Panel10.Controls.Add(Me.txtPK2)
        Me.Panel10.Controls.Add(Me.txtPK1)
        Me.Panel10.Location = New System.Drawing.Point(330, 286)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(10, 10)
        Me.Panel10.TabIndex = 310
        '
        'txtPK4
        '
        Me.txtPK4.Location = New System.Drawing.Point(414, 15)
        Me.txtPK4.MaxLength = 6
        Me.txtPK4.Name = "txtPK4"
        Me.txtPK4.Size = New System.Drawing.Size(108, 20)
        Me.txtPK4.TabIndex = 94
        '
        'txtPK3
        '
        Me.txtPK3.Location = New System.Drawing.Point(300, 15)
        Me.txtPK3.MaxLength = 6
        Me.txtPK3.Name = "txtPK3"
        Me.txtPK3.Size = New System.Drawing.Size(108, 20)
        Me.txtPK3.TabIndex = 93
        '
        'txtPK2
        '
        Me.txtPK2.Location = New System.Drawing.Point(175, 15)
        Me.txtPK2.MaxLength = 6
        Me.txtPK2.Name = "txtPK2"
        Me.txtPK2.Size = New System.Drawing.Size(108, 20)
        Me.txtPK2.TabIndex = 92
        '
        'txtPK1
        '
        Me.txtPK1.Location = New System.Drawing.Point(40, 15)
        Me.txtPK1.MaxLength = 6
        Me.txtPK1.Name = "txtPK1"
        Me.txtPK1.Size = New System.Drawing.Size(108, 20)
        Me.txtPK1.TabIndex = 89
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.TextBox21)
        Me.Panel2.Controls.Add(Me.TextBox22)
        Me.Panel2.Controls.Add(Me.TextBox23)
        Me.Panel2.Controls.Add(Me.TextBox24)
        Me.Panel2.Controls.Add(Me.TextBox25)
        Me.Panel2.Controls.Add(Me.TextBox26)
        Me.Panel2.Controls.Add(Me.TextBox13)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.TextBox14)
        Me.Panel2.Controls.Add(Me.TextBox15)
        Me.Panel2.Controls.Add(Me.TextBox16)
        Me.Panel2.Controls.Add(Me.TextBox20)
        Me.Panel2.Controls.Add(Me.TextBox17)
        Me.Panel2.Controls.Add(Me.TextBox11)
        Me.Panel2.Controls.Add(Me.TextBox19)
        Me.Panel2.Controls.Add(Me.TextBox12)
        Me.Panel2.Controls.Add(Me.TextBox18)
        Me.Panel2.Controls.Add(Me.TextBox1)
        Me.Panel2.Controls.Add(Me.TextBox2)
        Me.Panel2.Controls.Add(Me.TextBox3)
        Me.Panel2.Controls.Add(Me.TextBox6)
        Me.Panel2.Controls.Add(Me.TextBox5)
        Me.Panel2.Controls.Add(Me.TextBox4)
        Me.Panel2.Controls.Add(Me.TextBox10)
        Me.Panel2.Controls.Add(Me.TextBox9)
        Me.Panel2.Controls.Add(Me.TextBox8)
        Me.Panel2.Controls.Add(Me.TextBox7)
        Me.Panel2.Location = New System.Drawing.Point(322, 278)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(10, 10)
        Me.Panel2.TabIndex = 309
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(10, 79)
        Me.TextBox21.MaxLength = 1
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(31, 20)
        Me.TextBox21.TabIndex = 40
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(49, 79)
        Me.TextBox22.MaxLength = 1
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(31, 20)
        Me.TextBox22.TabIndex = 41
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(87, 79)
        Me.TextBox23.MaxLength = 1
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(31, 20)
        Me.TextBox23.TabIndex = 42
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(124, 79)
        Me.TextBox24.MaxLength = 1
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(31, 20)
        Me.TextBox24.TabIndex = 43
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(161, 79)
        Me.TextBox25.MaxLength = 1
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(31, 20)
        Me.TextBox25.TabIndex = 44
        '
        'TextBox26
        '
        Me.TextBox26.Location = New System.Drawing.Point(198, 79)
        Me.TextBox26.MaxLength = 1
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(31, 20)
        Me.TextBox26.TabIndex = 45
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(86, 51)
        Me.TextBox13.MaxLength = 1
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(31, 20)
        Me.TextBox13.TabIndex = 32
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(56, 136)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Label1"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(122, 51)
        Me.TextBox14.MaxLength = 1
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(31, 20)
        Me.TextBox14.TabIndex = 33
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(160, 51)
        Me.TextBox15.MaxLength = 1
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(31, 20)
        Me.TextBox15.TabIndex = 34
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(197, 51)
        Me.TextBox16.MaxLength = 1
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(31, 20)
        Me.TextBox16.TabIndex = 35
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(347, 51)
        Me.TextBox20.MaxLength = 1
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(31, 20)
        Me.TextBox20.TabIndex = 39
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(235, 51)
        Me.TextBox17.MaxLength = 1
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(31, 20)
        Me.TextBox17.TabIndex = 36
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(12, 51)
        Me.TextBox11.MaxLength = 1
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(31, 20)
        Me.TextBox11.TabIndex = 30
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(308, 51)
        Me.TextBox19.MaxLength = 1
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(31, 20)
        Me.TextBox19.TabIndex = 38
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(49, 51)
        Me.TextBox12.MaxLength = 1
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(31, 20)
        Me.TextBox12.TabIndex = 31
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(271, 51)
        Me.TextBox18.MaxLength = 1
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(31, 20)
        Me.TextBox18.TabIndex = 37
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(9, 13)
        Me.TextBox1.MaxLength = 1
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(31, 20)
        Me.TextBox1.TabIndex = 10
        Me.TextBox1.Tag = "1"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(46, 13)
        Me.TextBox2.MaxLength = 1
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(31, 20)
        Me.TextBox2.TabIndex = 11
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(83, 13)
        Me.TextBox3.MaxLength = 1
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(31, 20)
        Me.TextBox3.TabIndex = 12
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(195, 13)
        Me.TextBox6.MaxLength = 1
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(31, 20)
        Me.TextBox6.TabIndex = 15
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(159, 13)
        Me.TextBox5.MaxLength = 1
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(31, 20)
        Me.TextBox5.TabIndex = 14
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(122, 13)
        Me.TextBox4.MaxLength = 1
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(31, 20)
        Me.TextBox4.TabIndex = 13
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(345, 13)
        Me.TextBox10.MaxLength = 1
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(31, 20)
        Me.TextBox10.TabIndex = 19
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(308, 13)
        Me.TextBox9.MaxLength = 1
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(31, 20)
        Me.TextBox9.TabIndex = 18
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(271, 13)
        Me.TextBox8.MaxLength = 1
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(31, 20)
        Me.TextBox8.TabIndex = 17
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(234, 13)
        Me.TextBox7.MaxLength = 1
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(31, 20)
        Me.TextBox7.TabIndex = 16
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.DodgerBlue
        Me.PictureBox6.Image = My.Resources.Resources.NameGpat
        Me.PictureBox6.Location = New System.Drawing.Point(0, 216)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(245, 193)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 128
        Me.PictureBox6.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Black
        Me.PictureBox3.BackgroundImage = My.Resources.Resources.DTvge
        Me.PictureBox3.Image = My.Resources.Resources.PC
        Me.PictureBox3.Location = New System.Drawing.Point(2, -1)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(240, 199)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 127
        Me.PictureBox3.TabStop = False
        '
        'ComboBox12
        '
        Me.ComboBox12.DataSource = Me.BOCDBindingSource
        Me.ComboBox12.DisplayMember = "didhvid"
        Me.ComboBox12.FormattingEnabled = True
        Me.ComboBox12.Location = New System.Drawing.Point(164, 73)
        Me.ComboBox12.Name = "ComboBox12"
        Me.ComboBox12.Size = New System.Drawing.Size(17, 21)
        Me.ComboBox12.TabIndex = 138
        Me.ComboBox12.ValueMember = "ebbdne"
        '
        'ComboBox9
        '
        Me.ComboBox9.DataSource = Me.AWTGG25nkvbfBindingSource
        Me.ComboBox9.DisplayMember = "BAIff"
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Location = New System.Drawing.Point(164, 138)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(25, 21)
        Me.ComboBox9.TabIndex = 133
        Me.ComboBox9.ValueMember = "cnelfcveo516d"
        '
        'Cnelfcveo516dTextBox
        '
        Me.Cnelfcveo516dTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AWTGG25nkvbfBindingSource, "cnelfcveo516d", True))
        Me.Cnelfcveo516dTextBox.Location = New System.Drawing.Point(148, 138)
        Me.Cnelfcveo516dTextBox.Name = "Cnelfcveo516dTextBox"
        Me.Cnelfcveo516dTextBox.Size = New System.Drawing.Size(10, 20)
        Me.Cnelfcveo516dTextBox.TabIndex = 134
        '
        'ComboBox13
        '
        Me.ComboBox13.DisplayMember = "BHLIfe5nk"
        Me.ComboBox13.FormattingEnabled = True
        Me.ComboBox13.Location = New System.Drawing.Point(91, 62)
        Me.ComboBox13.Name = "ComboBox13"
        Me.ComboBox13.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox13.TabIndex = 138
        Me.ComboBox13.ValueMember = "Dhek78bnID"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(59, 96)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(84, 60)
        Me.RichTextBox1.TabIndex = 141
        Me.RichTextBox1.Text = ""
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(GffdgfdgLabel)
        Me.Panel1.Controls.Add(Me.GffdgfdgTextBox)
        Me.Panel1.Controls.Add(BdvdshvhLabel)
        Me.Panel1.Controls.Add(Me.BdvdshvhTextBox)
        Me.Panel1.Controls.Add(CvcdvhLabel)
        Me.Panel1.Controls.Add(Me.CvcdvhTextBox)
        Me.Panel1.Controls.Add(BjvbjbfdjgLabel)
        Me.Panel1.Controls.Add(Me.BjvbjbfdjgTextBox)
        Me.Panel1.Controls.Add(JdbjfbsdjfLabel)
        Me.Panel1.Controls.Add(Me.JdbjfbsdjfTextBox)
        Me.Panel1.Controls.Add(BjcbjbfjLabel)
        Me.Panel1.Controls.Add(Me.BjcbjbfjTextBox)
        Me.Panel1.Controls.Add(BfvvfhLabel)
        Me.Panel1.Controls.Add(Me.BfvvfhTextBox)
        Me.Panel1.Controls.Add(BjdbfjdfLabel)
        Me.Panel1.Controls.Add(Me.BjdbfjdfTextBox)
        Me.Panel1.Controls.Add(DnkbgLabel)
        Me.Panel1.Controls.Add(Me.DnkbgTextBox)
        Me.Panel1.Controls.Add(FdvjbvjLabel)
        Me.Panel1.Controls.Add(Me.FdvjbvjTextBox)
        Me.Panel1.Controls.Add(VfdLabel)
        Me.Panel1.Controls.Add(Me.VfdTextBox)
        Me.Panel1.Controls.Add(VefeLabel)
        Me.Panel1.Controls.Add(Me.VefeTextBox)
        Me.Panel1.Controls.Add(EgetgLabel)
        Me.Panel1.Controls.Add(Me.EgetgTextBox)
        Me.Panel1.Controls.Add(VefgeLabel)
        Me.Panel1.Controls.Add(Me.VefgeTextBox)
        Me.Panel1.Controls.Add(Dhek78bnIDLabel)
        Me.Panel1.Controls.Add(Me.Dhek78bnIDTextBox)
        Me.Panel1.Controls.Add(BHLIfe5nkLabel)
        Me.Panel1.Controls.Add(Me.BHLIfe5nkTextBox)
        Me.Panel1.Controls.Add(CategoryLabel)
        Me.Panel1.Controls.Add(Me.CategoryTextBox)
        Me.Panel1.Controls.Add(CiebiTDFkrLabel)
        Me.Panel1.Controls.Add(Me.CiebiTDFkrTextBox)
        Me.Panel1.Controls.Add(Jlbli546khbhiLabel)
        Me.Panel1.Controls.Add(Me.Jlbli546khbhiTextBox)
        Me.Panel1.Controls.Add(DrugNameLabel)
        Me.Panel1.Controls.Add(Me.DrugNameTextBox)
        Me.Panel1.Controls.Add(Bfj26elfnLabel)
        Me.Panel1.Controls.Add(Me.Bfj26elfnTextBox)
        Me.Panel1.Controls.Add(Bvoof164Label)
        Me.Panel1.Controls.Add(Me.Bvoof164TextBox)
        Me.Panel1.Controls.Add(Bfegf36Label)
        Me.Panel1.Controls.Add(Me.Bfegf36TextBox)
        Me.Panel1.Controls.Add(KdbsfljdfIDLabel)
        Me.Panel1.Controls.Add(Me.KdbsfljdfIDTextBox)
        Me.Panel1.Controls.Add(JbdsbsksdnLabel)
        Me.Panel1.Controls.Add(Me.JbdsbsksdnTextBox)
        Me.Panel1.Controls.Add(Cnelfcveo516dLabel)
        Me.Panel1.Controls.Add(Me.Cnelfcveo516dTextBox1)
        Me.Panel1.Controls.Add(Viefm5fbLabel)
        Me.Panel1.Controls.Add(Me.Viefm5fbTextBox)
        Me.Panel1.Controls.Add(Cier6878elkLabel)
        Me.Panel1.Controls.Add(Me.Cier6878elkTextBox)
        Me.Panel1.Controls.Add(Dkeif648ermLabel)
        Me.Panel1.Controls.Add(Me.Dkeif648ermTextBox)
        Me.Panel1.Controls.Add(Vbfef2646fkhLabel)
        Me.Panel1.Controls.Add(Me.Vbfef2646fkhTextBox)
        Me.Panel1.Controls.Add(Fkehf861eLabel)
        Me.Panel1.Controls.Add(Me.Fkehf861eTextBox)
        Me.Panel1.Controls.Add(MechanismLabel)
        Me.Panel1.Controls.Add(Me.MechanismTextBox)
        Me.Panel1.Controls.Add(FkblJKFLabel)
        Me.Panel1.Controls.Add(Me.FkblJKFTextBox)
        Me.Panel1.Controls.Add(VbdcscoLabel)
        Me.Panel1.Controls.Add(Me.VbdcscoTextBox)
        Me.Panel1.Controls.Add(BAIffLabel)
        Me.Panel1.Controls.Add(Me.BAIffTextBox)
        Me.Panel1.Controls.Add(DsvbsbgLabel)
        Me.Panel1.Controls.Add(Me.DsvbsbgTextBox)
        Me.Panel1.Controls.Add(VfvfLabel)
        Me.Panel1.Controls.Add(Me.VfvfTextBox)
        Me.Panel1.Controls.Add(E3gefvLabel)
        Me.Panel1.Controls.Add(Me.E3gefvTextBox)
        Me.Panel1.Controls.Add(VeggvdLabel)
        Me.Panel1.Controls.Add(Me.VeggvdTextBox)
        Me.Panel1.Controls.Add(TehbfdvLabel)
        Me.Panel1.Controls.Add(Me.TehbfdvTextBox)
        Me.Panel1.Controls.Add(BqetbdfLabel)
        Me.Panel1.Controls.Add(Me.BqetbdfTextBox)
        Me.Panel1.Controls.Add(EbeqgdvLabel)
        Me.Panel1.Controls.Add(Me.EbeqgdvTextBox)
        Me.Panel1.Controls.Add(EgdvxLabel)
        Me.Panel1.Controls.Add(Me.EgdvxTextBox)
        Me.Panel1.Controls.Add(DidhvidLabel)
        Me.Panel1.Controls.Add(Me.DidhvidTextBox)
        Me.Panel1.Controls.Add(EbbdneLabel)
        Me.Panel1.Controls.Add(Me.EbbdneTextBox)
        Me.Panel1.Controls.Add(VevieLabel)
        Me.Panel1.Controls.Add(Me.VevieTextBox)
        Me.Panel1.Controls.Add(BteidbjLabel)
        Me.Panel1.Controls.Add(Me.BteidbjTextBox)
        Me.Panel1.Controls.Add(VndoveLabel)
        Me.Panel1.Controls.Add(Me.VndoveTextBox)
        Me.Panel1.Controls.Add(BaeLabel)
        Me.Panel1.Controls.Add(Me.BaeTextBox)
        Me.Panel1.Controls.Add(VbegeLabel)
        Me.Panel1.Controls.Add(Me.VbegeTextBox)
        Me.Panel1.Controls.Add(NtwndfLabel)
        Me.Panel1.Controls.Add(Me.NtwndfTextBox)
        Me.Panel1.Controls.Add(FsgfbdLabel)
        Me.Panel1.Controls.Add(Me.FsgfbdTextBox)
        Me.Panel1.Location = New System.Drawing.Point(30, 251)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(10, 10)
        Me.Panel1.TabIndex = 308
        '
        'GffdgfdgTextBox
        '
        Me.GffdgfdgTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GPT1257jwpsenBindingSource, "gffdgfdg", True))
        Me.GffdgfdgTextBox.Location = New System.Drawing.Point(69, 56)
        Me.GffdgfdgTextBox.Name = "GffdgfdgTextBox"
        Me.GffdgfdgTextBox.Size = New System.Drawing.Size(100, 20)
        Me.GffdgfdgTextBox.TabIndex = 103
        '
        'BdvdshvhTextBox
        '
        Me.BdvdshvhTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GPT1257jwpsenBindingSource, "bdvdshvh", True))
        Me.BdvdshvhTextBox.Location = New System.Drawing.Point(75, 154)
        Me.BdvdshvhTextBox.Name = "BdvdshvhTextBox"
        Me.BdvdshvhTextBox.Size = New System.Drawing.Size(100, 20)
        Me.BdvdshvhTextBox.TabIndex = 101
        '
        'CvcdvhTextBox
        '
        Me.CvcdvhTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GPT1257jwpsenBindingSource, "cvcdvh", True))
        Me.CvcdvhTextBox.Location = New System.Drawing.Point(65, 345)
        Me.CvcdvhTextBox.Name = "CvcdvhTextBox"
        Me.CvcdvhTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CvcdvhTextBox.TabIndex = 99
        '
        'BjvbjbfdjgTextBox
        '
        Me.BjvbjbfdjgTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GPT1257jwpsenBindingSource, "bjvbjbfdjg", True))
        Me.BjvbjbfdjgTextBox.Location = New System.Drawing.Point(95, 14)
        Me.BjvbjbfdjgTextBox.Name = "BjvbjbfdjgTextBox"
        Me.BjvbjbfdjgTextBox.Size = New System.Drawing.Size(100, 20)
        Me.BjvbjbfdjgTextBox.TabIndex = 97
        '
        'JdbjfbsdjfTextBox
        '
        Me.JdbjfbsdjfTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GPT1257jwpsenBindingSource, "jdbjfbsdjf", True))
        Me.JdbjfbsdjfTextBox.Location = New System.Drawing.Point(74, 184)
        Me.JdbjfbsdjfTextBox.Name = "JdbjfbsdjfTextBox"
        Me.JdbjfbsdjfTextBox.Size = New System.Drawing.Size(100, 20)
        Me.JdbjfbsdjfTextBox.TabIndex = 95
        '
        'BjcbjbfjTextBox
        '
        Me.BjcbjbfjTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GPT1257jwpsenBindingSource, "bjcbjbfj", True))
        Me.BjcbjbfjTextBox.Location = New System.Drawing.Point(69, 268)
        Me.BjcbjbfjTextBox.Name = "BjcbjbfjTextBox"
        Me.BjcbjbfjTextBox.Size = New System.Drawing.Size(100, 20)
        Me.BjcbjbfjTextBox.TabIndex = 93
        '
        'BfvvfhTextBox
        '
        Me.BfvvfhTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GPT1257jwpsenBindingSource, "bfvvfh", True))
        Me.BfvvfhTextBox.Location = New System.Drawing.Point(91, 12)
        Me.BfvvfhTextBox.Name = "BfvvfhTextBox"
        Me.BfvvfhTextBox.Size = New System.Drawing.Size(100, 20)
        Me.BfvvfhTextBox.TabIndex = 91
        '
        'BjdbfjdfTextBox
        '
        Me.BjdbfjdfTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GPT1257jwpsenBindingSource, "bjdbfjdf", True))
        Me.BjdbfjdfTextBox.Location = New System.Drawing.Point(96, 270)
        Me.BjdbfjdfTextBox.Name = "BjdbfjdfTextBox"
        Me.BjdbfjdfTextBox.Size = New System.Drawing.Size(100, 20)
        Me.BjdbfjdfTextBox.TabIndex = 89
        '
        'DnkbgTextBox
        '
        Me.DnkbgTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GPT1257jwpsenBindingSource, "dnkbg", True))
        Me.DnkbgTextBox.Location = New System.Drawing.Point(103, 28)
        Me.DnkbgTextBox.Name = "DnkbgTextBox"
        Me.DnkbgTextBox.Size = New System.Drawing.Size(100, 20)
        Me.DnkbgTextBox.TabIndex = 87
        '
        'FdvjbvjTextBox
        '
        Me.FdvjbvjTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HzcviBindingSource, "fdvjbvj", True))
        Me.FdvjbvjTextBox.Location = New System.Drawing.Point(310, 301)
        Me.FdvjbvjTextBox.Name = "FdvjbvjTextBox"
        Me.FdvjbvjTextBox.Size = New System.Drawing.Size(100, 20)
        Me.FdvjbvjTextBox.TabIndex = 77
        '
        'HzcviBindingSource
        '
        Me.HzcviBindingSource.DataMember = "hzcvi"
        Me.HzcviBindingSource.DataSource = Me.CVSVKDataSet
        '
        'VfdTextBox
        '
        Me.VfdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HzcviBindingSource, "vfd", True))
        Me.VfdTextBox.Location = New System.Drawing.Point(310, 327)
        Me.VfdTextBox.Name = "VfdTextBox"
        Me.VfdTextBox.Size = New System.Drawing.Size(100, 20)
        Me.VfdTextBox.TabIndex = 79
        '
        'VefeTextBox
        '
        Me.VefeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HzcviBindingSource, "vefe", True))
        Me.VefeTextBox.Location = New System.Drawing.Point(310, 353)
        Me.VefeTextBox.Name = "VefeTextBox"
        Me.VefeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.VefeTextBox.TabIndex = 81
        '
        'EgetgTextBox
        '
        Me.EgetgTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HzcviBindingSource, "egetg", True))
        Me.EgetgTextBox.Location = New System.Drawing.Point(310, 379)
        Me.EgetgTextBox.Name = "EgetgTextBox"
        Me.EgetgTextBox.Size = New System.Drawing.Size(100, 20)
        Me.EgetgTextBox.TabIndex = 83
        '
        'VefgeTextBox
        '
        Me.VefgeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HzcviBindingSource, "vefge", True))
        Me.VefgeTextBox.Location = New System.Drawing.Point(310, 405)
        Me.VefgeTextBox.Name = "VefgeTextBox"
        Me.VefgeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.VefgeTextBox.TabIndex = 85
        '
        'Dhek78bnIDTextBox
        '
        Me.Dhek78bnIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GPT1257jwpsenBindingSource, "Dhek78bnID", True))
        Me.Dhek78bnIDTextBox.Location = New System.Drawing.Point(104, 297)
        Me.Dhek78bnIDTextBox.Name = "Dhek78bnIDTextBox"
        Me.Dhek78bnIDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Dhek78bnIDTextBox.TabIndex = 59
        '
        'BHLIfe5nkTextBox
        '
        Me.BHLIfe5nkTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GPT1257jwpsenBindingSource, "BHLIfe5nk", True))
        Me.BHLIfe5nkTextBox.Location = New System.Drawing.Point(104, 323)
        Me.BHLIfe5nkTextBox.Name = "BHLIfe5nkTextBox"
        Me.BHLIfe5nkTextBox.Size = New System.Drawing.Size(100, 20)
        Me.BHLIfe5nkTextBox.TabIndex = 61
        '
        'CategoryTextBox
        '
        Me.CategoryTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GPT1257jwpsenBindingSource, "Category", True))
        Me.CategoryTextBox.Location = New System.Drawing.Point(104, 349)
        Me.CategoryTextBox.Name = "CategoryTextBox"
        Me.CategoryTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CategoryTextBox.TabIndex = 63
        '
        'CiebiTDFkrTextBox
        '
        Me.CiebiTDFkrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GPT1257jwpsenBindingSource, "ciebiTDFkr", True))
        Me.CiebiTDFkrTextBox.Location = New System.Drawing.Point(104, 375)
        Me.CiebiTDFkrTextBox.Name = "CiebiTDFkrTextBox"
        Me.CiebiTDFkrTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CiebiTDFkrTextBox.TabIndex = 65
        '
        'Jlbli546khbhiTextBox
        '
        Me.Jlbli546khbhiTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GPT1257jwpsenBindingSource, "Jlbli546khbhi", True))
        Me.Jlbli546khbhiTextBox.Location = New System.Drawing.Point(104, 401)
        Me.Jlbli546khbhiTextBox.Name = "Jlbli546khbhiTextBox"
        Me.Jlbli546khbhiTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Jlbli546khbhiTextBox.TabIndex = 67
        '
        'DrugNameTextBox
        '
        Me.DrugNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GPT1257jwpsenBindingSource, "DrugName", True))
        Me.DrugNameTextBox.Location = New System.Drawing.Point(104, 427)
        Me.DrugNameTextBox.Name = "DrugNameTextBox"
        Me.DrugNameTextBox.Size = New System.Drawing.Size(100, 20)
        Me.DrugNameTextBox.TabIndex = 69
        '
        'Bfj26elfnTextBox
        '
        Me.Bfj26elfnTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GPT1257jwpsenBindingSource, "bfj26elfn", True))
        Me.Bfj26elfnTextBox.Location = New System.Drawing.Point(104, 453)
        Me.Bfj26elfnTextBox.Name = "Bfj26elfnTextBox"
        Me.Bfj26elfnTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Bfj26elfnTextBox.TabIndex = 71
        '
        'Bvoof164TextBox
        '
        Me.Bvoof164TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GPT1257jwpsenBindingSource, "bvoof164", True))
        Me.Bvoof164TextBox.Location = New System.Drawing.Point(104, 479)
        Me.Bvoof164TextBox.Name = "Bvoof164TextBox"
        Me.Bvoof164TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Bvoof164TextBox.TabIndex = 73
        '
        'Bfegf36TextBox
        '
        Me.Bfegf36TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GPT1257jwpsenBindingSource, "bfegf36", True))
        Me.Bfegf36TextBox.Location = New System.Drawing.Point(104, 505)
        Me.Bfegf36TextBox.Name = "Bfegf36TextBox"
        Me.Bfegf36TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Bfegf36TextBox.TabIndex = 75
        '
        'KdbsfljdfIDTextBox
        '
        Me.KdbsfljdfIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AWTGG25nkvbfBindingSource, "kdbsfljdfID", True))
        Me.KdbsfljdfIDTextBox.Location = New System.Drawing.Point(503, 41)
        Me.KdbsfljdfIDTextBox.Name = "KdbsfljdfIDTextBox"
        Me.KdbsfljdfIDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.KdbsfljdfIDTextBox.TabIndex = 35
        '
        'JbdsbsksdnTextBox
        '
        Me.JbdsbsksdnTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AWTGG25nkvbfBindingSource, "jbdsbsksdn", True))
        Me.JbdsbsksdnTextBox.Location = New System.Drawing.Point(503, 67)
        Me.JbdsbsksdnTextBox.Name = "JbdsbsksdnTextBox"
        Me.JbdsbsksdnTextBox.Size = New System.Drawing.Size(100, 20)
        Me.JbdsbsksdnTextBox.TabIndex = 37
        '
        'Cnelfcveo516dTextBox1
        '
        Me.Cnelfcveo516dTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AWTGG25nkvbfBindingSource, "cnelfcveo516d", True))
        Me.Cnelfcveo516dTextBox1.Location = New System.Drawing.Point(503, 93)
        Me.Cnelfcveo516dTextBox1.Name = "Cnelfcveo516dTextBox1"
        Me.Cnelfcveo516dTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.Cnelfcveo516dTextBox1.TabIndex = 39
        '
        'Viefm5fbTextBox
        '
        Me.Viefm5fbTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AWTGG25nkvbfBindingSource, "viefm5fb", True))
        Me.Viefm5fbTextBox.Location = New System.Drawing.Point(503, 119)
        Me.Viefm5fbTextBox.Name = "Viefm5fbTextBox"
        Me.Viefm5fbTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Viefm5fbTextBox.TabIndex = 41
        '
        'Cier6878elkTextBox
        '
        Me.Cier6878elkTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AWTGG25nkvbfBindingSource, "cier6878elk", True))
        Me.Cier6878elkTextBox.Location = New System.Drawing.Point(503, 145)
        Me.Cier6878elkTextBox.Name = "Cier6878elkTextBox"
        Me.Cier6878elkTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Cier6878elkTextBox.TabIndex = 43
        '
        'Dkeif648ermTextBox
        '
        Me.Dkeif648ermTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AWTGG25nkvbfBindingSource, "dkeif648erm", True))
        Me.Dkeif648ermTextBox.Location = New System.Drawing.Point(503, 171)
        Me.Dkeif648ermTextBox.Name = "Dkeif648ermTextBox"
        Me.Dkeif648ermTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Dkeif648ermTextBox.TabIndex = 45
        '
        'Vbfef2646fkhTextBox
        '
        Me.Vbfef2646fkhTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AWTGG25nkvbfBindingSource, "vbfef2646fkh", True))
        Me.Vbfef2646fkhTextBox.Location = New System.Drawing.Point(503, 197)
        Me.Vbfef2646fkhTextBox.Name = "Vbfef2646fkhTextBox"
        Me.Vbfef2646fkhTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Vbfef2646fkhTextBox.TabIndex = 47
        '
        'Fkehf861eTextBox
        '
        Me.Fkehf861eTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AWTGG25nkvbfBindingSource, "fkehf861e", True))
        Me.Fkehf861eTextBox.Location = New System.Drawing.Point(503, 223)
        Me.Fkehf861eTextBox.Name = "Fkehf861eTextBox"
        Me.Fkehf861eTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Fkehf861eTextBox.TabIndex = 49
        '
        'MechanismTextBox
        '
        Me.MechanismTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AWTGG25nkvbfBindingSource, "Mechanism", True))
        Me.MechanismTextBox.Location = New System.Drawing.Point(503, 249)
        Me.MechanismTextBox.Name = "MechanismTextBox"
        Me.MechanismTextBox.Size = New System.Drawing.Size(100, 20)
        Me.MechanismTextBox.TabIndex = 51
        '
        'FkblJKFTextBox
        '
        Me.FkblJKFTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AWTGG25nkvbfBindingSource, "FkblJKF", True))
        Me.FkblJKFTextBox.Location = New System.Drawing.Point(503, 275)
        Me.FkblJKFTextBox.Name = "FkblJKFTextBox"
        Me.FkblJKFTextBox.Size = New System.Drawing.Size(100, 20)
        Me.FkblJKFTextBox.TabIndex = 53
        '
        'VbdcscoTextBox
        '
        Me.VbdcscoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AWTGG25nkvbfBindingSource, "vbdcsco", True))
        Me.VbdcscoTextBox.Location = New System.Drawing.Point(503, 301)
        Me.VbdcscoTextBox.Name = "VbdcscoTextBox"
        Me.VbdcscoTextBox.Size = New System.Drawing.Size(100, 20)
        Me.VbdcscoTextBox.TabIndex = 55
        '
        'BAIffTextBox
        '
        Me.BAIffTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AWTGG25nkvbfBindingSource, "BAIff", True))
        Me.BAIffTextBox.Location = New System.Drawing.Point(503, 327)
        Me.BAIffTextBox.Name = "BAIffTextBox"
        Me.BAIffTextBox.Size = New System.Drawing.Size(100, 20)
        Me.BAIffTextBox.TabIndex = 57
        '
        'DsvbsbgTextBox
        '
        Me.DsvbsbgTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VCFSBindingSource, "dsvbsbg", True))
        Me.DsvbsbgTextBox.Location = New System.Drawing.Point(277, 41)
        Me.DsvbsbgTextBox.Name = "DsvbsbgTextBox"
        Me.DsvbsbgTextBox.Size = New System.Drawing.Size(100, 20)
        Me.DsvbsbgTextBox.TabIndex = 19
        '
        'VfvfTextBox
        '
        Me.VfvfTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VCFSBindingSource, "vfvf", True))
        Me.VfvfTextBox.Location = New System.Drawing.Point(277, 67)
        Me.VfvfTextBox.Name = "VfvfTextBox"
        Me.VfvfTextBox.Size = New System.Drawing.Size(100, 20)
        Me.VfvfTextBox.TabIndex = 21
        '
        'E3gefvTextBox
        '
        Me.E3gefvTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VCFSBindingSource, "e3gefv", True))
        Me.E3gefvTextBox.Location = New System.Drawing.Point(277, 93)
        Me.E3gefvTextBox.Name = "E3gefvTextBox"
        Me.E3gefvTextBox.Size = New System.Drawing.Size(100, 20)
        Me.E3gefvTextBox.TabIndex = 23
        '
        'VeggvdTextBox
        '
        Me.VeggvdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VCFSBindingSource, "veggvd", True))
        Me.VeggvdTextBox.Location = New System.Drawing.Point(277, 119)
        Me.VeggvdTextBox.Name = "VeggvdTextBox"
        Me.VeggvdTextBox.Size = New System.Drawing.Size(100, 20)
        Me.VeggvdTextBox.TabIndex = 25
        '
        'TehbfdvTextBox
        '
        Me.TehbfdvTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VCFSBindingSource, "tehbfdv", True))
        Me.TehbfdvTextBox.Location = New System.Drawing.Point(277, 145)
        Me.TehbfdvTextBox.Name = "TehbfdvTextBox"
        Me.TehbfdvTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TehbfdvTextBox.TabIndex = 27
        '
        'BqetbdfTextBox
        '
        Me.BqetbdfTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VCFSBindingSource, "bqetbdf", True))
        Me.BqetbdfTextBox.Location = New System.Drawing.Point(277, 171)
        Me.BqetbdfTextBox.Name = "BqetbdfTextBox"
        Me.BqetbdfTextBox.Size = New System.Drawing.Size(100, 20)
        Me.BqetbdfTextBox.TabIndex = 29
        '
        'EbeqgdvTextBox
        '
        Me.EbeqgdvTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VCFSBindingSource, "ebeqgdv", True))
        Me.EbeqgdvTextBox.Location = New System.Drawing.Point(277, 197)
        Me.EbeqgdvTextBox.Name = "EbeqgdvTextBox"
        Me.EbeqgdvTextBox.Size = New System.Drawing.Size(100, 20)
        Me.EbeqgdvTextBox.TabIndex = 31
        '
        'EgdvxTextBox
        '
        Me.EgdvxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VCFSBindingSource, "egdvx", True))
        Me.EgdvxTextBox.Location = New System.Drawing.Point(277, 223)
        Me.EgdvxTextBox.Name = "EgdvxTextBox"
        Me.EgdvxTextBox.Size = New System.Drawing.Size(100, 20)
        Me.EgdvxTextBox.TabIndex = 33
        '
        'DidhvidTextBox
        '
        Me.DidhvidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BOCDBindingSource, "didhvid", True))
        Me.DidhvidTextBox.Location = New System.Drawing.Point(74, 34)
        Me.DidhvidTextBox.Name = "DidhvidTextBox"
        Me.DidhvidTextBox.Size = New System.Drawing.Size(100, 20)
        Me.DidhvidTextBox.TabIndex = 1
        '
        'EbbdneTextBox
        '
        Me.EbbdneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BOCDBindingSource, "ebbdne", True))
        Me.EbbdneTextBox.Location = New System.Drawing.Point(74, 60)
        Me.EbbdneTextBox.Name = "EbbdneTextBox"
        Me.EbbdneTextBox.Size = New System.Drawing.Size(100, 20)
        Me.EbbdneTextBox.TabIndex = 3
        '
        'VevieTextBox
        '
        Me.VevieTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BOCDBindingSource, "vevie", True))
        Me.VevieTextBox.Location = New System.Drawing.Point(74, 86)
        Me.VevieTextBox.Name = "VevieTextBox"
        Me.VevieTextBox.Size = New System.Drawing.Size(100, 20)
        Me.VevieTextBox.TabIndex = 5
        '
        'BteidbjTextBox
        '
        Me.BteidbjTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BOCDBindingSource, "bteidbj", True))
        Me.BteidbjTextBox.Location = New System.Drawing.Point(74, 112)
        Me.BteidbjTextBox.Name = "BteidbjTextBox"
        Me.BteidbjTextBox.Size = New System.Drawing.Size(100, 20)
        Me.BteidbjTextBox.TabIndex = 7
        '
        'VndoveTextBox
        '
        Me.VndoveTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BOCDBindingSource, "vndove", True))
        Me.VndoveTextBox.Location = New System.Drawing.Point(74, 138)
        Me.VndoveTextBox.Name = "VndoveTextBox"
        Me.VndoveTextBox.Size = New System.Drawing.Size(100, 20)
        Me.VndoveTextBox.TabIndex = 9
        '
        'BaeTextBox
        '
        Me.BaeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BOCDBindingSource, "bae", True))
        Me.BaeTextBox.Location = New System.Drawing.Point(74, 164)
        Me.BaeTextBox.Name = "BaeTextBox"
        Me.BaeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.BaeTextBox.TabIndex = 11
        '
        'VbegeTextBox
        '
        Me.VbegeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BOCDBindingSource, "vbege", True))
        Me.VbegeTextBox.Location = New System.Drawing.Point(74, 190)
        Me.VbegeTextBox.Name = "VbegeTextBox"
        Me.VbegeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.VbegeTextBox.TabIndex = 13
        '
        'NtwndfTextBox
        '
        Me.NtwndfTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BOCDBindingSource, "ntwndf", True))
        Me.NtwndfTextBox.Location = New System.Drawing.Point(74, 216)
        Me.NtwndfTextBox.Name = "NtwndfTextBox"
        Me.NtwndfTextBox.Size = New System.Drawing.Size(100, 20)
        Me.NtwndfTextBox.TabIndex = 15
        '
        'FsgfbdTextBox
        '
        Me.FsgfbdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BOCDBindingSource, "fsgfbd", True))
        Me.FsgfbdTextBox.Location = New System.Drawing.Point(74, 242)
        Me.FsgfbdTextBox.Name = "FsgfbdTextBox"
        Me.FsgfbdTextBox.Size = New System.Drawing.Size(100, 20)
        Me.FsgfbdTextBox.TabIndex = 17
        '
        'Button4
        '
        Me.Button4.AccessibleRole = System.Windows.Forms.AccessibleRole.TitleBar
        Me.Button4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Button4.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Black
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Verdana", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.Yellow
        Me.Button4.Location = New System.Drawing.Point(0, -5)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(834, 42)
        Me.Button4.TabIndex = 306
        Me.Button4.TabStop = False
        Me.Button4.Text = "PRODUCT ACTIVATION"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Panel7
        '
        Me.Panel7.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel7.Controls.Add(Me.Panel8)
        Me.Panel7.Controls.Add(Me.Panel4)
        Me.Panel7.Controls.Add(Me.Panel9)
        Me.Panel7.Controls.Add(Me.Panel5)
        Me.Panel7.Controls.Add(Me.Panel14)
        Me.Panel7.Location = New System.Drawing.Point(240, 36)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(595, 410)
        Me.Panel7.TabIndex = 307
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.Panel8.Controls.Add(Me.Label23)
        Me.Panel8.Controls.Add(Me.Panel33)
        Me.Panel8.Controls.Add(Me.Label94)
        Me.Panel8.Controls.Add(Me.Button3)
        Me.Panel8.Controls.Add(Me.Button2)
        Me.Panel8.Controls.Add(Me.Label8)
        Me.Panel8.Controls.Add(Me.Label95)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel8.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Panel8.Location = New System.Drawing.Point(0, 0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(595, 410)
        Me.Panel8.TabIndex = 130
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Times New Roman", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(279, 59)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(39, 32)
        Me.Label23.TabIndex = 138
        Me.Label23.Text = "to"
        '
        'Panel33
        '
        Me.Panel33.BackColor = System.Drawing.Color.MintCream
        Me.Panel33.Controls.Add(Me.Label56)
        Me.Panel33.Controls.Add(Me.Label25)
        Me.Panel33.ForeColor = System.Drawing.Color.DarkRed
        Me.Panel33.Location = New System.Drawing.Point(-1, 171)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(593, 84)
        Me.Panel33.TabIndex = 136
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Times New Roman", 17.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(68, 46)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(458, 26)
        Me.Label56.TabIndex = 3
        Me.Label56.Text = "Please purchase the product for full license."
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Times New Roman", 17.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(92, 12)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(402, 26)
        Me.Label25.TabIndex = 2
        Me.Label25.Text = "Your trail version license was expired."
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Font = New System.Drawing.Font("Times New Roman", 32.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.ForeColor = System.Drawing.Color.Gold
        Me.Label94.Location = New System.Drawing.Point(9, 102)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(579, 51)
        Me.Label94.TabIndex = 131
        Me.Label94.Text = "Online GPAT mock test series"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.Location = New System.Drawing.Point(306, 297)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(209, 46)
        Me.Button3.TabIndex = 3
        Me.Button3.Text = "Purchase now"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.Location = New System.Drawing.Point(93, 296)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(209, 46)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "Trail version"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Times New Roman", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(239, 17)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(125, 32)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "Welcome"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Font = New System.Drawing.Font("Times New Roman", 16.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.Location = New System.Drawing.Point(157, 195)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(353, 26)
        Me.Label95.TabIndex = 132
        Me.Label95.Text = ".......simulating online GPAT pattern"
        '
        'Panel4
        '
        Me.Panel4.AutoScroll = True
        Me.Panel4.BackColor = System.Drawing.Color.DarkCyan
        Me.Panel4.Controls.Add(Me.Button7)
        Me.Panel4.Controls.Add(Me.Panel23)
        Me.Panel4.Controls.Add(Me.Panel22)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(595, 410)
        Me.Panel4.TabIndex = 128
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button7.Location = New System.Drawing.Point(208, 361)
        Me.Button7.Margin = New System.Windows.Forms.Padding(2)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(189, 43)
        Me.Button7.TabIndex = 1
        Me.Button7.Text = "ENTER"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Panel23
        '
        Me.Panel23.Controls.Add(Me.TextBox72)
        Me.Panel23.Controls.Add(Me.Label6)
        Me.Panel23.Controls.Add(Me.ComboBox3)
        Me.Panel23.Controls.Add(Me.Label5)
        Me.Panel23.Controls.Add(Me.Label2)
        Me.Panel23.Controls.Add(Me.Label7)
        Me.Panel23.Controls.Add(Me.Label4)
        Me.Panel23.Controls.Add(Me.Label3)
        Me.Panel23.Controls.Add(Me.Label9)
        Me.Panel23.Controls.Add(Me.TextBox73)
        Me.Panel23.Controls.Add(Me.TextBox30)
        Me.Panel23.Controls.Add(Me.TextBox71)
        Me.Panel23.Controls.Add(Me.txtName)
        Me.Panel23.Controls.Add(Me.txtP)
        Me.Panel23.Location = New System.Drawing.Point(9, 10)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(582, 335)
        Me.Panel23.TabIndex = 0
        '
        'TextBox72
        '
        Me.TextBox72.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.TextBox72.Location = New System.Drawing.Point(181, 295)
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.PasswordChar = Global.Microsoft.VisualBasic.ChrW(8226)
        Me.TextBox72.Size = New System.Drawing.Size(386, 27)
        Me.TextBox72.TabIndex = 6
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label6.Location = New System.Drawing.Point(8, 297)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(150, 18)
        Me.Label6.TabIndex = 326
        Me.Label6.Text = "Security answer"
        '
        'ComboBox3
        '
        Me.ComboBox3.DataSource = Me.HzcviBindingSource
        Me.ComboBox3.DisplayMember = "vfd"
        Me.ComboBox3.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(181, 243)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(386, 26)
        Me.ComboBox3.TabIndex = 5
        Me.ComboBox3.ValueMember = "fdvjbvj"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label5.Location = New System.Drawing.Point(9, 246)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(162, 18)
        Me.Label5.TabIndex = 325
        Me.Label5.Text = "Select security qn"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label2.Location = New System.Drawing.Point(8, 200)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(99, 18)
        Me.Label2.TabIndex = 324
        Me.Label2.Text = "Mobile No."
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label7.Location = New System.Drawing.Point(8, 58)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(103, 18)
        Me.Label7.TabIndex = 323
        Me.Label7.Text = "User name"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label4.Location = New System.Drawing.Point(8, 150)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(167, 18)
        Me.Label4.TabIndex = 322
        Me.Label4.Text = "Retype  password"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label3.Location = New System.Drawing.Point(8, 105)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(95, 18)
        Me.Label3.TabIndex = 321
        Me.Label3.Text = "Password"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label9.Location = New System.Drawing.Point(8, 13)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(91, 18)
        Me.Label9.TabIndex = 320
        Me.Label9.Text = "Full name"
        '
        'TextBox73
        '
        Me.TextBox73.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.TextBox73.Location = New System.Drawing.Point(181, 197)
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New System.Drawing.Size(386, 27)
        Me.TextBox73.TabIndex = 4
        '
        'TextBox30
        '
        Me.TextBox30.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.TextBox30.Location = New System.Drawing.Point(180, 11)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(387, 27)
        Me.TextBox30.TabIndex = 0
        '
        'TextBox71
        '
        Me.TextBox71.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.TextBox71.Location = New System.Drawing.Point(181, 145)
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.PasswordChar = Global.Microsoft.VisualBasic.ChrW(8226)
        Me.TextBox71.Size = New System.Drawing.Size(386, 27)
        Me.TextBox71.TabIndex = 3
        '
        'txtName
        '
        Me.txtName.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.txtName.Location = New System.Drawing.Point(180, 54)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(386, 27)
        Me.txtName.TabIndex = 1
        '
        'txtP
        '
        Me.txtP.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.txtP.Location = New System.Drawing.Point(181, 99)
        Me.txtP.Name = "txtP"
        Me.txtP.PasswordChar = Global.Microsoft.VisualBasic.ChrW(8226)
        Me.txtP.Size = New System.Drawing.Size(386, 27)
        Me.txtP.TabIndex = 2
        '
        'Panel22
        '
        Me.Panel22.Controls.Add(Me.Label22)
        Me.Panel22.Controls.Add(Me.Label21)
        Me.Panel22.Controls.Add(Me.Label20)
        Me.Panel22.Controls.Add(Me.Label19)
        Me.Panel22.Controls.Add(Me.Label18)
        Me.Panel22.ForeColor = System.Drawing.Color.White
        Me.Panel22.Location = New System.Drawing.Point(9, 12)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(582, 335)
        Me.Panel22.TabIndex = 328
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Verdana", 14.25!)
        Me.Label22.Location = New System.Drawing.Point(49, 272)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(206, 23)
        Me.Label22.TabIndex = 142
        Me.Label22.Text = "Answer : demoplace"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Verdana", 14.25!)
        Me.Label21.Location = New System.Drawing.Point(44, 223)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(503, 23)
        Me.Label21.TabIndex = 141
        Me.Label21.Text = "Security qn : What is your favourite place to visit ?"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Verdana", 14.25!)
        Me.Label20.Location = New System.Drawing.Point(41, 158)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(214, 23)
        Me.Label20.TabIndex = 140
        Me.Label20.Text = "Password : password"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Verdana", 14.25!)
        Me.Label19.Location = New System.Drawing.Point(38, 108)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(217, 23)
        Me.Label19.TabIndex = 139
        Me.Label19.Text = "Username : demo123"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Verdana", 14.25!)
        Me.Label18.Location = New System.Drawing.Point(7, 46)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(494, 23)
        Me.Label18.TabIndex = 138
        Me.Label18.Text = "Your username and password for trail version are "
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.DarkCyan
        Me.Panel9.Controls.Add(Me.RadioButton3)
        Me.Panel9.Controls.Add(Me.RadioButton2)
        Me.Panel9.Controls.Add(Me.RadioButton1)
        Me.Panel9.Controls.Add(Me.Panel17)
        Me.Panel9.Controls.Add(Me.Label16)
        Me.Panel9.Controls.Add(Me.Button6)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel9.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel9.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Panel9.Location = New System.Drawing.Point(0, 0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(595, 410)
        Me.Panel9.TabIndex = 129
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(61, 232)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(437, 22)
        Me.RadioButton3.TabIndex = 134
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "I have no internet connection  and I will pay later"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(62, 180)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(301, 22)
        Me.RadioButton2.TabIndex = 133
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "I will pay now. Go to the website"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(61, 129)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(441, 22)
        Me.RadioButton1.TabIndex = 132
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "I have already paid. Generate authentication code"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.Panel17.Location = New System.Drawing.Point(1, 363)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(593, 75)
        Me.Panel17.TabIndex = 131
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Verdana", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(28, 49)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(403, 22)
        Me.Label16.TabIndex = 9
        Me.Label16.Text = "Select one of the options from the following"
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button6.Location = New System.Drawing.Point(413, 310)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(122, 35)
        Me.Button6.TabIndex = 2
        Me.Button6.Text = "NEXT"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.DarkCyan
        Me.Panel5.Controls.Add(Me.Panel24)
        Me.Panel5.Controls.Add(Me.TextBox305)
        Me.Panel5.Controls.Add(Me.Label26)
        Me.Panel5.Controls.Add(Me.Panel12)
        Me.Panel5.Controls.Add(Me.Panel11)
        Me.Panel5.Controls.Add(Me.Panel13)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.ForeColor = System.Drawing.Color.White
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(595, 410)
        Me.Panel5.TabIndex = 127
        '
        'Panel24
        '
        Me.Panel24.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.Panel24.Location = New System.Drawing.Point(1, 361)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(593, 75)
        Me.Panel24.TabIndex = 144
        '
        'TextBox305
        '
        Me.TextBox305.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox305.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox305.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox305.ForeColor = System.Drawing.Color.DarkRed
        Me.TextBox305.Location = New System.Drawing.Point(17, 50)
        Me.TextBox305.Multiline = True
        Me.TextBox305.Name = "TextBox305"
        Me.TextBox305.ReadOnly = True
        Me.TextBox305.Size = New System.Drawing.Size(558, 37)
        Me.TextBox305.TabIndex = 139
        Me.TextBox305.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Verdana", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(181, 18)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(259, 22)
        Me.Label26.TabIndex = 116
        Me.Label26.Text = "Your authentication code is "
        '
        'Panel12
        '
        Me.Panel12.Controls.Add(Me.Button12)
        Me.Panel12.Controls.Add(Me.Button8)
        Me.Panel12.Controls.Add(Me.Label10)
        Me.Panel12.Controls.Add(Me.Label11)
        Me.Panel12.Location = New System.Drawing.Point(65, 101)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(464, 235)
        Me.Panel12.TabIndex = 142
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button12.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button12.Location = New System.Drawing.Point(97, 151)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(156, 42)
        Me.Button12.TabIndex = 141
        Me.Button12.Text = "BACK"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button8.Location = New System.Drawing.Point(267, 151)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(156, 42)
        Me.Button8.TabIndex = 140
        Me.Button8.Text = "PAY NOW"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Verdana", 14.25!)
        Me.Label10.Location = New System.Drawing.Point(75, 75)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(300, 23)
        Me.Label10.TabIndex = 138
        Me.Label10.Text = "when prompted after payment"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Verdana", 14.25!)
        Me.Label11.Location = New System.Drawing.Point(40, 31)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(393, 23)
        Me.Label11.TabIndex = 137
        Me.Label11.Text = "Please note and submit the above code "
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.Button11)
        Me.Panel11.Controls.Add(Me.Button1)
        Me.Panel11.Controls.Add(Me.Label103)
        Me.Panel11.Controls.Add(Me.Label27)
        Me.Panel11.Location = New System.Drawing.Point(71, 101)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(464, 235)
        Me.Panel11.TabIndex = 141
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button11.Location = New System.Drawing.Point(41, 148)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(171, 42)
        Me.Button11.TabIndex = 141
        Me.Button11.Text = "BACK"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button1.Location = New System.Drawing.Point(223, 148)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(168, 42)
        Me.Button1.TabIndex = 140
        Me.Button1.Text = "SUBMIT"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("Verdana", 14.25!)
        Me.Label103.Location = New System.Drawing.Point(71, 79)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(301, 23)
        Me.Label103.TabIndex = 138
        Me.Label103.Text = "get the licence for the product"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Verdana", 14.25!)
        Me.Label27.Location = New System.Drawing.Point(47, 26)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(337, 23)
        Me.Label27.TabIndex = 137
        Me.Label27.Text = "Please submit the above code and"
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me.Button5)
        Me.Panel13.Controls.Add(Me.Button9)
        Me.Panel13.Controls.Add(Me.Label12)
        Me.Panel13.Controls.Add(Me.Label13)
        Me.Panel13.Location = New System.Drawing.Point(65, 103)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(464, 235)
        Me.Panel13.TabIndex = 143
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button5.Location = New System.Drawing.Point(93, 158)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(156, 42)
        Me.Button5.TabIndex = 141
        Me.Button5.Text = "BACK"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button9.Location = New System.Drawing.Point(255, 159)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(156, 42)
        Me.Button9.TabIndex = 140
        Me.Button9.Text = "EXIT"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Verdana", 14.25!)
        Me.Label12.Location = New System.Drawing.Point(75, 75)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(300, 23)
        Me.Label12.TabIndex = 138
        Me.Label12.Text = "when prompted after payment"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Verdana", 14.25!)
        Me.Label13.Location = New System.Drawing.Point(43, 31)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(386, 23)
        Me.Label13.TabIndex = 137
        Me.Label13.Text = "Please note the above code and submit"
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.DarkCyan
        Me.Panel14.Controls.Add(Me.Button14)
        Me.Panel14.Controls.Add(Me.Label17)
        Me.Panel14.Controls.Add(Me.Label15)
        Me.Panel14.Controls.Add(Me.Panel15)
        Me.Panel14.Controls.Add(Me.Label14)
        Me.Panel14.Controls.Add(Me.Button10)
        Me.Panel14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel14.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel14.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Panel14.Location = New System.Drawing.Point(0, 0)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(595, 410)
        Me.Panel14.TabIndex = 131
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button14.Font = New System.Drawing.Font("Verdana", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.Location = New System.Drawing.Point(91, 277)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(162, 39)
        Me.Button14.TabIndex = 134
        Me.Button14.Text = "BACK"
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Verdana", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(87, 113)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(411, 22)
        Me.Label17.TabIndex = 133
        Me.Label17.Text = "authentication code and successfull payment"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Verdana", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(66, 72)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(436, 22)
        Me.Label15.TabIndex = 132
        Me.Label15.Text = "You will receive a licence key on submission of "
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.Panel15.Location = New System.Drawing.Point(-1, 362)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(593, 75)
        Me.Panel15.TabIndex = 131
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Verdana", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(36, 205)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(522, 22)
        Me.Label14.TabIndex = 9
        Me.Label14.Text = "Click below to enter license key and activate the product"
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button10.Font = New System.Drawing.Font("Verdana", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.Location = New System.Drawing.Point(268, 277)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(172, 39)
        Me.Button10.TabIndex = 2
        Me.Button10.Text = "ACTIVATE"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(207, 5)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(45, 13)
        Me.Label44.TabIndex = 141
        Me.Label44.Text = "Label24"
        '
        'ComboBox15
        '
        Me.ComboBox15.DataSource = Me.BOCDBindingSource
        Me.ComboBox15.DisplayMember = "ebbdne"
        Me.ComboBox15.FormattingEnabled = True
        Me.ComboBox15.Location = New System.Drawing.Point(176, 5)
        Me.ComboBox15.Name = "ComboBox15"
        Me.ComboBox15.Size = New System.Drawing.Size(17, 21)
        Me.ComboBox15.TabIndex = 140
        Me.ComboBox15.ValueMember = "didhvid"
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.SystemColors.ControlText
        Me.Panel16.Location = New System.Drawing.Point(0, 445)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(830, 29)
        Me.Panel16.TabIndex = 137
        '
        'GPT1257jwpsenTableAdapter
        '
        Me.GPT1257jwpsenTableAdapter.ClearBeforeFill = True
        '
        'TestPActivation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(829, 472)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel16)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Panel18)
        Me.Controls.Add(Me.ComboBox15)
        Me.Controls.Add(Me.Label44)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "TestPActivation"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Online GPAT Soft"
        CType(Me.GPT1257jwpsenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CVSVKDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BOCDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VCFSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AWTGG25nkvbfBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.HzcviBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel7.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel33.ResumeLayout(False)
        Me.Panel33.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel23.ResumeLayout(False)
        Me.Panel23.PerformLayout()
        Me.Panel22.ResumeLayout(False)
        Me.Panel22.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
