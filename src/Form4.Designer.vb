<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form4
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
        Me.CVSVKDataSet = New OnlineGPATSoft.CVSVKDataSet()
        Me.AWTGG25nkvbfBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AWTGG25nkvbfTableAdapter = New OnlineGPATSoft.CVSVKDataSetTableAdapters.AWTGG25nkvbfTableAdapter()
        Me.BwowtBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BwowtTableAdapter = New OnlineGPATSoft.CVSVKDataSetTableAdapters.bwowtTableAdapter()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Cnelfcveo516dTextBox = New System.Windows.Forms.TextBox()
        Me.BAIffTextBox = New System.Windows.Forms.TextBox()
        Me.VfvevgeTextBox = New System.Windows.Forms.TextBox()
        Me.BgehbcTextBox = New System.Windows.Forms.TextBox()
        Me.ProductNameTextBox = New System.Windows.Forms.TextBox()
        Me.BfvbdjTextBox = New System.Windows.Forms.TextBox()
        Me.EkgbjebTextBox = New System.Windows.Forms.TextBox()
        Me.Bwbt165dTextBox = New System.Windows.Forms.TextBox()
        Me.EgvfdTextBox = New System.Windows.Forms.TextBox()
        Me.VCVDsTextBox = New System.Windows.Forms.TextBox()
        Me.Vadvog36eTextBox = New System.Windows.Forms.TextBox()
        Me.DCTsdwgiTextBox = New System.Windows.Forms.TextBox()
        Me.EgfvdsTextBox = New System.Windows.Forms.TextBox()
        Me.TjhhjffbfdbTextBox = New System.Windows.Forms.TextBox()
        Me.FFDfTextBox = New System.Windows.Forms.TextBox()
        Me.TbevfdTextBox = New System.Windows.Forms.TextBox()
        Me.NetwbTextBox = New System.Windows.Forms.TextBox()
        Me.BwntnPictureBox = New System.Windows.Forms.PictureBox()
        Me.BdjvdsPictureBox = New System.Windows.Forms.PictureBox()
        Me.BevvePictureBox = New System.Windows.Forms.PictureBox()
        Me.BwtPictureBox = New System.Windows.Forms.PictureBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.pbxP = New System.Windows.Forms.PictureBox()
        Me.pbxQ = New System.Windows.Forms.PictureBox()
        Me.pbxR = New System.Windows.Forms.PictureBox()
        Me.pbxS = New System.Windows.Forms.PictureBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.pbxFig = New System.Windows.Forms.PictureBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.lblQnNo = New System.Windows.Forms.Label()
        Me.lbltimer = New System.Windows.Forms.Label()
        Me.lblTime = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Panel8 = New System.Windows.Forms.Panel()
        CType(Me.CVSVKDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AWTGG25nkvbfBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BwowtBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        'AWTGG25nkvbfTableAdapter
        '
        Me.AWTGG25nkvbfTableAdapter.ClearBeforeFill = True
        '
        'BwowtBindingSource
        '
        Me.BwowtBindingSource.DataMember = "bwowt"
        Me.BwowtBindingSource.DataSource = Me.CVSVKDataSet
        '
        'BwowtTableAdapter
        '
        Me.BwowtTableAdapter.ClearBeforeFill = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'Cnelfcveo516dTextBox
        '
        Me.Cnelfcveo516dTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AWTGG25nkvbfBindingSource, "cnelfcveo516d", True))
        Me.Cnelfcveo516dTextBox.Location = New System.Drawing.Point(3, 3)
        Me.Cnelfcveo516dTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Cnelfcveo516dTextBox.TabIndex = 0
        Me.Cnelfcveo516dTextBox.Name = "Cnelfcveo516dTextBox"
        '
        'BAIffTextBox
        '
        Me.BAIffTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AWTGG25nkvbfBindingSource, "BAIff", True))
        Me.BAIffTextBox.Location = New System.Drawing.Point(3, 29)
        Me.BAIffTextBox.Size = New System.Drawing.Size(100, 20)
        Me.BAIffTextBox.TabIndex = 1
        Me.BAIffTextBox.Name = "BAIffTextBox"
        '
        'VfvevgeTextBox
        '
        Me.VfvevgeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "vfvevge", True))
        Me.VfvevgeTextBox.Location = New System.Drawing.Point(110, 3)
        Me.VfvevgeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.VfvevgeTextBox.TabIndex = 2
        Me.VfvevgeTextBox.Name = "VfvevgeTextBox"
        '
        'BgehbcTextBox
        '
        Me.BgehbcTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "bgehbc", True))
        Me.BgehbcTextBox.Location = New System.Drawing.Point(220, 3)
        Me.BgehbcTextBox.Size = New System.Drawing.Size(100, 20)
        Me.BgehbcTextBox.TabIndex = 3
        Me.BgehbcTextBox.Name = "BgehbcTextBox"
        '
        'ProductNameTextBox
        '
        Me.ProductNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "ProductName", True))
        Me.ProductNameTextBox.Location = New System.Drawing.Point(330, 3)
        Me.ProductNameTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ProductNameTextBox.TabIndex = 4
        Me.ProductNameTextBox.Name = "ProductNameTextBox"
        '
        'BfvbdjTextBox
        '
        Me.BfvbdjTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "bfvbdj", True))
        Me.BfvbdjTextBox.Location = New System.Drawing.Point(440, 3)
        Me.BfvbdjTextBox.Size = New System.Drawing.Size(100, 20)
        Me.BfvbdjTextBox.TabIndex = 5
        Me.BfvbdjTextBox.Name = "BfvbdjTextBox"
        '
        'EkgbjebTextBox
        '
        Me.EkgbjebTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "ekgbjeb", True))
        Me.EkgbjebTextBox.Location = New System.Drawing.Point(550, 3)
        Me.EkgbjebTextBox.Size = New System.Drawing.Size(100, 20)
        Me.EkgbjebTextBox.TabIndex = 6
        Me.EkgbjebTextBox.Name = "EkgbjebTextBox"
        '
        'Bwbt165dTextBox
        '
        Me.Bwbt165dTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "bwbt165d", True))
        Me.Bwbt165dTextBox.Location = New System.Drawing.Point(660, 3)
        Me.Bwbt165dTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Bwbt165dTextBox.TabIndex = 7
        Me.Bwbt165dTextBox.Name = "Bwbt165dTextBox"
        '
        'EgvfdTextBox
        '
        Me.EgvfdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "egvfd", True))
        Me.EgvfdTextBox.Location = New System.Drawing.Point(110, 29)
        Me.EgvfdTextBox.Size = New System.Drawing.Size(100, 20)
        Me.EgvfdTextBox.TabIndex = 8
        Me.EgvfdTextBox.Name = "EgvfdTextBox"
        '
        'VCVDsTextBox
        '
        Me.VCVDsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "VCVDs", True))
        Me.VCVDsTextBox.Location = New System.Drawing.Point(220, 29)
        Me.VCVDsTextBox.Size = New System.Drawing.Size(100, 20)
        Me.VCVDsTextBox.TabIndex = 9
        Me.VCVDsTextBox.Name = "VCVDsTextBox"
        '
        'Vadvog36eTextBox
        '
        Me.Vadvog36eTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "vadvog36e", True))
        Me.Vadvog36eTextBox.Location = New System.Drawing.Point(330, 29)
        Me.Vadvog36eTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Vadvog36eTextBox.TabIndex = 10
        Me.Vadvog36eTextBox.Name = "Vadvog36eTextBox"
        '
        'DCTsdwgiTextBox
        '
        Me.DCTsdwgiTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "DCTsdwgi", True))
        Me.DCTsdwgiTextBox.Location = New System.Drawing.Point(440, 29)
        Me.DCTsdwgiTextBox.Size = New System.Drawing.Size(100, 20)
        Me.DCTsdwgiTextBox.TabIndex = 11
        Me.DCTsdwgiTextBox.Name = "DCTsdwgiTextBox"
        '
        'EgfvdsTextBox
        '
        Me.EgfvdsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "egfvds", True))
        Me.EgfvdsTextBox.Location = New System.Drawing.Point(550, 29)
        Me.EgfvdsTextBox.Size = New System.Drawing.Size(100, 20)
        Me.EgfvdsTextBox.TabIndex = 12
        Me.EgfvdsTextBox.Name = "EgfvdsTextBox"
        '
        'TjhhjffbfdbTextBox
        '
        Me.TjhhjffbfdbTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "tjhhjffbfdb", True))
        Me.TjhhjffbfdbTextBox.Location = New System.Drawing.Point(660, 29)
        Me.TjhhjffbfdbTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TjhhjffbfdbTextBox.TabIndex = 13
        Me.TjhhjffbfdbTextBox.Name = "TjhhjffbfdbTextBox"
        '
        'FFDfTextBox
        '
        Me.FFDfTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "FFDf", True))
        Me.FFDfTextBox.Location = New System.Drawing.Point(110, 55)
        Me.FFDfTextBox.Size = New System.Drawing.Size(100, 20)
        Me.FFDfTextBox.TabIndex = 14
        Me.FFDfTextBox.Name = "FFDfTextBox"
        '
        'TbevfdTextBox
        '
        Me.TbevfdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "tbevfd", True))
        Me.TbevfdTextBox.Location = New System.Drawing.Point(220, 55)
        Me.TbevfdTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TbevfdTextBox.TabIndex = 15
        Me.TbevfdTextBox.Name = "TbevfdTextBox"
        '
        'NetwbTextBox
        '
        Me.NetwbTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BwowtBindingSource, "netwb", True))
        Me.NetwbTextBox.Location = New System.Drawing.Point(330, 55)
        Me.NetwbTextBox.Size = New System.Drawing.Size(100, 20)
        Me.NetwbTextBox.TabIndex = 16
        Me.NetwbTextBox.Name = "NetwbTextBox"
        '
        'BwntnPictureBox
        '
        Me.BwntnPictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.BwowtBindingSource, "bwntn", True))
        Me.BwntnPictureBox.Location = New System.Drawing.Point(110, 90)
        Me.BwntnPictureBox.Size = New System.Drawing.Size(50, 50)
        Me.BwntnPictureBox.TabStop = False
        Me.BwntnPictureBox.Name = "BwntnPictureBox"
        '
        'BdjvdsPictureBox
        '
        Me.BdjvdsPictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.BwowtBindingSource, "bdjvds", True))
        Me.BdjvdsPictureBox.Location = New System.Drawing.Point(170, 90)
        Me.BdjvdsPictureBox.Size = New System.Drawing.Size(50, 50)
        Me.BdjvdsPictureBox.TabStop = False
        Me.BdjvdsPictureBox.Name = "BdjvdsPictureBox"
        '
        'BevvePictureBox
        '
        Me.BevvePictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.BwowtBindingSource, "bevve", True))
        Me.BevvePictureBox.Location = New System.Drawing.Point(230, 90)
        Me.BevvePictureBox.Size = New System.Drawing.Size(50, 50)
        Me.BevvePictureBox.TabStop = False
        Me.BevvePictureBox.Name = "BevvePictureBox"
        '
        'BwtPictureBox
        '
        Me.BwtPictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.BwowtBindingSource, "bwt", True))
        Me.BwtPictureBox.Location = New System.Drawing.Point(290, 90)
        Me.BwtPictureBox.Size = New System.Drawing.Size(50, 50)
        Me.BwtPictureBox.TabStop = False
        Me.BwtPictureBox.Name = "BwtPictureBox"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(55, 5)
        Me.Label6.Size = New System.Drawing.Size(49, 20)
        Me.Label6.TabIndex = 17
        Me.Label6.Text = ""
        Me.Label6.Name = "Label6"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(55, 35)
        Me.Label7.Size = New System.Drawing.Size(49, 20)
        Me.Label7.TabIndex = 18
        Me.Label7.Text = ""
        Me.Label7.Name = "Label7"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(55, 65)
        Me.Label8.Size = New System.Drawing.Size(49, 20)
        Me.Label8.TabIndex = 19
        Me.Label8.Text = ""
        Me.Label8.Name = "Label8"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(55, 95)
        Me.Label9.Size = New System.Drawing.Size(49, 20)
        Me.Label9.TabIndex = 20
        Me.Label9.Text = ""
        Me.Label9.Name = "Label9"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(13, 4)
        Me.Label17.Size = New System.Drawing.Size(26, 20)
        Me.Label17.TabIndex = 21
        Me.Label17.Text = "(P)"
        Me.Label17.Name = "Label17"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(13, 34)
        Me.Label18.Size = New System.Drawing.Size(26, 20)
        Me.Label18.TabIndex = 22
        Me.Label18.Text = "(Q)"
        Me.Label18.Name = "Label18"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(13, 64)
        Me.Label19.Size = New System.Drawing.Size(26, 20)
        Me.Label19.TabIndex = 23
        Me.Label19.Text = "(R)"
        Me.Label19.Name = "Label19"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(13, 94)
        Me.Label20.Size = New System.Drawing.Size(26, 20)
        Me.Label20.TabIndex = 24
        Me.Label20.Text = "(S)"
        Me.Label20.Name = "Label20"
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.Label6)
        Me.Panel7.Controls.Add(Me.Label7)
        Me.Panel7.Controls.Add(Me.Label8)
        Me.Panel7.Controls.Add(Me.Label9)
        Me.Panel7.Controls.Add(Me.Label17)
        Me.Panel7.Controls.Add(Me.Label18)
        Me.Panel7.Controls.Add(Me.Label19)
        Me.Panel7.Controls.Add(Me.Label20)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel7.Location = New System.Drawing.Point(0, 0)
        Me.Panel7.Size = New System.Drawing.Size(700, 125)
        Me.Panel7.TabIndex = 25
        Me.Panel7.Name = "Panel7"
        '
        'pbxP
        '
        Me.pbxP.Location = New System.Drawing.Point(40, 9)
        Me.pbxP.Size = New System.Drawing.Size(120, 130)
        Me.pbxP.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbxP.TabStop = False
        Me.pbxP.Name = "pbxP"
        '
        'pbxQ
        '
        Me.pbxQ.Location = New System.Drawing.Point(210, 9)
        Me.pbxQ.Size = New System.Drawing.Size(120, 130)
        Me.pbxQ.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbxQ.TabStop = False
        Me.pbxQ.Name = "pbxQ"
        '
        'pbxR
        '
        Me.pbxR.Location = New System.Drawing.Point(380, 9)
        Me.pbxR.Size = New System.Drawing.Size(120, 130)
        Me.pbxR.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbxR.TabStop = False
        Me.pbxR.Name = "pbxR"
        '
        'pbxS
        '
        Me.pbxS.Location = New System.Drawing.Point(550, 9)
        Me.pbxS.Size = New System.Drawing.Size(120, 130)
        Me.pbxS.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbxS.TabStop = False
        Me.pbxS.Name = "pbxS"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(10, 9)
        Me.Label21.Size = New System.Drawing.Size(26, 20)
        Me.Label21.TabIndex = 26
        Me.Label21.Text = "(P)"
        Me.Label21.Name = "Label21"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(180, 9)
        Me.Label22.Size = New System.Drawing.Size(26, 20)
        Me.Label22.TabIndex = 27
        Me.Label22.Text = "(Q)"
        Me.Label22.Name = "Label22"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(350, 9)
        Me.Label23.Size = New System.Drawing.Size(26, 20)
        Me.Label23.TabIndex = 28
        Me.Label23.Text = "(R)"
        Me.Label23.Name = "Label23"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(520, 9)
        Me.Label24.Size = New System.Drawing.Size(26, 20)
        Me.Label24.TabIndex = 29
        Me.Label24.Text = "(S)"
        Me.Label24.Name = "Label24"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.pbxP)
        Me.Panel3.Controls.Add(Me.pbxQ)
        Me.Panel3.Controls.Add(Me.pbxR)
        Me.Panel3.Controls.Add(Me.pbxS)
        Me.Panel3.Controls.Add(Me.Label21)
        Me.Panel3.Controls.Add(Me.Label22)
        Me.Panel3.Controls.Add(Me.Label23)
        Me.Panel3.Controls.Add(Me.Label24)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Size = New System.Drawing.Size(700, 150)
        Me.Panel3.TabIndex = 30
        Me.Panel3.Name = "Panel3"
        '
        'pbxFig
        '
        Me.pbxFig.Location = New System.Drawing.Point(29, 3)
        Me.pbxFig.Size = New System.Drawing.Size(661, 140)
        Me.pbxFig.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbxFig.TabStop = False
        Me.pbxFig.Name = "pbxFig"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.pbxFig)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Size = New System.Drawing.Size(700, 150)
        Me.Panel4.TabIndex = 31
        Me.Panel4.Name = "Panel4"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(10, 21)
        Me.Label27.Size = New System.Drawing.Size(56, 20)
        Me.Label27.TabIndex = 32
        Me.Label27.Text = "Assertion [a]:"
        Me.Label27.Name = "Label27"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(107, 22)
        Me.Label25.Size = New System.Drawing.Size(56, 20)
        Me.Label25.TabIndex = 33
        Me.Label25.Text = ""
        Me.Label25.Name = "Label25"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(25, 103)
        Me.Label28.Size = New System.Drawing.Size(56, 20)
        Me.Label28.TabIndex = 34
        Me.Label28.Text = "Reason[r] :"
        Me.Label28.Name = "Label28"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(108, 104)
        Me.Label26.Size = New System.Drawing.Size(56, 20)
        Me.Label26.TabIndex = 35
        Me.Label26.Text = ""
        Me.Label26.Name = "Label26"
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.Label27)
        Me.Panel5.Controls.Add(Me.Label25)
        Me.Panel5.Controls.Add(Me.Label28)
        Me.Panel5.Controls.Add(Me.Label26)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Size = New System.Drawing.Size(700, 150)
        Me.Panel5.TabIndex = 36
        Me.Panel5.Name = "Panel5"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(54, 20)
        Me.Label10.Size = New System.Drawing.Size(56, 20)
        Me.Label10.TabIndex = 37
        Me.Label10.Text = ""
        Me.Label10.Name = "Label10"
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(48, 50)
        Me.RadioButton1.Size = New System.Drawing.Size(106, 24)
        Me.RadioButton1.TabIndex = 38
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.UseVisualStyleBackColor = True
        Me.RadioButton1.Name = "RadioButton1"
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(48, 77)
        Me.RadioButton2.Size = New System.Drawing.Size(106, 24)
        Me.RadioButton2.TabIndex = 39
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.UseVisualStyleBackColor = True
        Me.RadioButton2.Name = "RadioButton2"
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(48, 104)
        Me.RadioButton3.Size = New System.Drawing.Size(106, 24)
        Me.RadioButton3.TabIndex = 40
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.UseVisualStyleBackColor = True
        Me.RadioButton3.Name = "RadioButton3"
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(48, 131)
        Me.RadioButton4.Size = New System.Drawing.Size(106, 24)
        Me.RadioButton4.TabIndex = 41
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.UseVisualStyleBackColor = True
        Me.RadioButton4.Name = "RadioButton4"
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.RadioButton1)
        Me.Panel14.Controls.Add(Me.RadioButton2)
        Me.Panel14.Controls.Add(Me.RadioButton3)
        Me.Panel14.Controls.Add(Me.RadioButton4)
        Me.Panel14.Location = New System.Drawing.Point(16, 160)
        Me.Panel14.Size = New System.Drawing.Size(600, 165)
        Me.Panel14.TabIndex = 42
        Me.Panel14.Name = "Panel14"
        '
        'Panel2
        '
        Me.Panel2.AutoScroll = True
        Me.Panel2.Controls.Add(Me.Panel7)
        Me.Panel2.Controls.Add(Me.Panel4)
        Me.Panel2.Controls.Add(Me.Panel3)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.Panel5)
        Me.Panel2.Controls.Add(Me.Panel14)
        Me.Panel2.Location = New System.Drawing.Point(7, 60)
        Me.Panel2.Size = New System.Drawing.Size(700, 340)
        Me.Panel2.TabIndex = 43
        Me.Panel2.Name = "Panel2"
        '
        'lblQnNo
        '
        Me.lblQnNo.AutoSize = True
        Me.lblQnNo.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQnNo.Location = New System.Drawing.Point(23, 17)
        Me.lblQnNo.Size = New System.Drawing.Size(30, 20)
        Me.lblQnNo.TabIndex = 44
        Me.lblQnNo.Text = ""
        Me.lblQnNo.Name = "lblQnNo"
        '
        'lbltimer
        '
        Me.lbltimer.AutoSize = True
        Me.lbltimer.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltimer.Location = New System.Drawing.Point(480, 17)
        Me.lbltimer.Size = New System.Drawing.Size(70, 20)
        Me.lbltimer.TabIndex = 45
        Me.lbltimer.Text = "Time left :"
        Me.lbltimer.Name = "lbltimer"
        '
        'lblTime
        '
        Me.lblTime.AutoSize = True
        Me.lblTime.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTime.Location = New System.Drawing.Point(580, 17)
        Me.lblTime.Size = New System.Drawing.Size(56, 20)
        Me.lblTime.TabIndex = 46
        Me.lblTime.Text = ""
        Me.lblTime.Name = "lblTime"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lblQnNo)
        Me.GroupBox2.Controls.Add(Me.lbltimer)
        Me.GroupBox2.Controls.Add(Me.lblTime)
        Me.GroupBox2.Controls.Add(Me.Panel2)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(4, 4)
        Me.GroupBox2.Size = New System.Drawing.Size(715, 410)
        Me.GroupBox2.TabIndex = 47
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Name = "GroupBox2"
        '
        'Button7
        '
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.Location = New System.Drawing.Point(12, 425)
        Me.Button7.Size = New System.Drawing.Size(120, 30)
        Me.Button7.TabIndex = 48
        Me.Button7.Text = "PREVIOUS"
        Me.Button7.UseVisualStyleBackColor = True
        Me.Button7.Name = "Button7"
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(140, 425)
        Me.Button2.Size = New System.Drawing.Size(120, 30)
        Me.Button2.TabIndex = 49
        Me.Button2.Text = "NEXT"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Name = "Button2"
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(268, 425)
        Me.Button1.Size = New System.Drawing.Size(120, 30)
        Me.Button1.TabIndex = 50
        Me.Button1.Text = "Clear response"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Name = "Button1"
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(590, 425)
        Me.Button3.Size = New System.Drawing.Size(120, 30)
        Me.Button3.TabIndex = 51
        Me.Button3.Text = "Submit"
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Name = "Button3"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.Location = New System.Drawing.Point(410, 430)
        Me.CheckBox1.Size = New System.Drawing.Size(150, 20)
        Me.CheckBox1.TabIndex = 52
        Me.CheckBox1.Text = "Mark for review"
        Me.CheckBox1.UseVisualStyleBackColor = True
        Me.CheckBox1.Name = "CheckBox1"
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.Cnelfcveo516dTextBox)
        Me.Panel8.Controls.Add(Me.BAIffTextBox)
        Me.Panel8.Controls.Add(Me.VfvevgeTextBox)
        Me.Panel8.Controls.Add(Me.BgehbcTextBox)
        Me.Panel8.Controls.Add(Me.ProductNameTextBox)
        Me.Panel8.Controls.Add(Me.BfvbdjTextBox)
        Me.Panel8.Controls.Add(Me.EkgbjebTextBox)
        Me.Panel8.Controls.Add(Me.Bwbt165dTextBox)
        Me.Panel8.Controls.Add(Me.EgvfdTextBox)
        Me.Panel8.Controls.Add(Me.VCVDsTextBox)
        Me.Panel8.Controls.Add(Me.Vadvog36eTextBox)
        Me.Panel8.Controls.Add(Me.DCTsdwgiTextBox)
        Me.Panel8.Controls.Add(Me.EgfvdsTextBox)
        Me.Panel8.Controls.Add(Me.TjhhjffbfdbTextBox)
        Me.Panel8.Controls.Add(Me.FFDfTextBox)
        Me.Panel8.Controls.Add(Me.TbevfdTextBox)
        Me.Panel8.Controls.Add(Me.NetwbTextBox)
        Me.Panel8.Controls.Add(Me.BwntnPictureBox)
        Me.Panel8.Controls.Add(Me.BdjvdsPictureBox)
        Me.Panel8.Controls.Add(Me.BevvePictureBox)
        Me.Panel8.Controls.Add(Me.BwtPictureBox)
        Me.Panel8.Location = New System.Drawing.Point(730, 4)
        Me.Panel8.Size = New System.Drawing.Size(780, 150)
        Me.Panel8.TabIndex = 53
        Me.Panel8.Name = "Panel8"
        '
        'Form4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(725, 470)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.GroupBox2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "Form4"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "OnlineGPAT Soft"
        CType(Me.CVSVKDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AWTGG25nkvbfBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BwowtBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CVSVKDataSet As OnlineGPATSoft.CVSVKDataSet
    Friend WithEvents AWTGG25nkvbfBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AWTGG25nkvbfTableAdapter As OnlineGPATSoft.CVSVKDataSetTableAdapters.AWTGG25nkvbfTableAdapter
    Friend WithEvents BwowtBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BwowtTableAdapter As OnlineGPATSoft.CVSVKDataSetTableAdapters.bwowtTableAdapter
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Cnelfcveo516dTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BAIffTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VfvevgeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BgehbcTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ProductNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BfvbdjTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EkgbjebTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Bwbt165dTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EgvfdTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VCVDsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Vadvog36eTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DCTsdwgiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EgfvdsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TjhhjffbfdbTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FFDfTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TbevfdTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NetwbTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BwntnPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents BdjvdsPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents BevvePictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents BwtPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents pbxP As System.Windows.Forms.PictureBox
    Friend WithEvents pbxQ As System.Windows.Forms.PictureBox
    Friend WithEvents pbxR As System.Windows.Forms.PictureBox
    Friend WithEvents pbxS As System.Windows.Forms.PictureBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents pbxFig As System.Windows.Forms.PictureBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents lblQnNo As System.Windows.Forms.Label
    Friend WithEvents lbltimer As System.Windows.Forms.Label
    Friend WithEvents lblTime As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
End Class
