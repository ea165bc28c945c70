<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class LatestPaperKey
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

    Friend WithEvents CVSVKDataSet As OnlineGPATSoft.CVSVKDataSet
    Friend WithEvents AWTGG25nkvbfBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AWTGG25nkvbfTableAdapter As OnlineGPATSoft.CVSVKDataSetTableAdapters.AWTGG25nkvbfTableAdapter
    Friend WithEvents TableAdapterManager As OnlineGPATSoft.CVSVKDataSetTableAdapters.TableAdapterManager
    Friend WithEvents BwowtTableAdapter As OnlineGPATSoft.CVSVKDataSetTableAdapters.bwowtTableAdapter
    Friend WithEvents BwowtBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FvhjbfhBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FvhjbfhTableAdapter As OnlineGPATSoft.CVSVKDataSetTableAdapters.fvhjbfhTableAdapter
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents BOCDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BOCDTableAdapter As OnlineGPATSoft.CVSVKDataSetTableAdapters.BOCDTableAdapter
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents lblQnNo As System.Windows.Forms.Label
    Friend WithEvents EgvfdTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents pbxFig As System.Windows.Forms.PictureBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents pbxS As System.Windows.Forms.PictureBox
    Friend WithEvents pbxR As System.Windows.Forms.PictureBox
    Friend WithEvents pbxQ As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents txtNegative As System.Windows.Forms.TextBox
    Friend WithEvents txtPositive As System.Windows.Forms.TextBox
    Friend WithEvents lbltimer As System.Windows.Forms.Label
    Friend WithEvents lblTime As System.Windows.Forms.Label
    Friend WithEvents RemarksTextBox As System.Windows.Forms.TextBox
    Friend WithEvents QnPart2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents QnPart1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Option3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Option4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Option2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Option1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents SemiOption4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents SemiOption3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents SemiOption2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents SemiOption1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents ComboPrevPict As System.Windows.Forms.ComboBox
    Friend WithEvents ComboNextPic As System.Windows.Forms.ComboBox
    Friend WithEvents pbxP As System.Windows.Forms.PictureBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox7 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents Cnelfcveo516dTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents VndoveTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents VSVhvTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CDvbveTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents BAIffTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents IdhptepgTextBox As System.Windows.Forms.TextBox
    Friend WithEvents WtgomgwgTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Efo5153gfTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GebwjwTextBox As System.Windows.Forms.TextBox
    Friend WithEvents WvmgteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PasswordTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UserNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EgwgigTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ExplanationTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents BwnpwnTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Vwh18tgTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Bwbt165dTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GogwiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Vadvog36eTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ProductNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents JdhbdfjgdTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DCTsdwgiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FefvcvTextBox As System.Windows.Forms.TextBox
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
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents lblAnsStatus As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents ComboBox9 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox8 As System.Windows.Forms.ComboBox
    Friend WithEvents VCFSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VCFSTableAdapter As OnlineGPATSoft.CVSVKDataSetTableAdapters.VCFSTableAdapter
    Friend WithEvents ComboBox13 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Dkeif648ermTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents ComboBox10 As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer

    Dim timeLeft As Integer
End Class
