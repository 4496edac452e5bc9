Partial Class frmMain
    Inherits System.Windows.Forms.Form

    Public Sub New()
        hasChanged = False
        InitializeComponent()
        UpdateOnChange(Me)
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If components IsNot Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents dgPupils As System.Windows.Forms.DataGrid
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents LoginToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleterecordsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AcademicsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Tm8 As System.Windows.Forms.TextBox
    Friend WithEvents Tm7 As System.Windows.Forms.TextBox
    Friend WithEvents Tm6 As System.Windows.Forms.TextBox
    Friend WithEvents Tm5 As System.Windows.Forms.TextBox
    Friend WithEvents Tm4 As System.Windows.Forms.TextBox
    Friend WithEvents Tm3 As System.Windows.Forms.TextBox
    Friend WithEvents Tm2 As System.Windows.Forms.TextBox
    Friend WithEvents Tm1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Database3DataSet4 As SchoolApp.Database3DataSet4
    Friend WithEvents RemembBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RemembTableAdapter As SchoolApp.Database3DataSet4TableAdapters.remembTableAdapter
    Friend WithEvents TableAdapterManager11 As SchoolApp.Database3DataSet4TableAdapters.TableAdapterManager
    Friend WithEvents Cave1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Cave2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Cave3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Cave4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Cave5TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Cave6TextBox As System.Windows.Forms.TextBox
    Friend WithEvents CatotTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EtotalTextBox As System.Windows.Forms.TextBox
    Friend WithEvents JamssTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BgftTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton12 As System.Windows.Forms.RadioButton
    Friend WithEvents Database4DataSet2 As SchoolApp.Database4DataSet2
    Friend WithEvents GroveinBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GroveinTableAdapter As SchoolApp.Database4DataSet2TableAdapters.groveinTableAdapter
    Friend WithEvents TableAdapterManager12 As SchoolApp.Database4DataSet2TableAdapters.TableAdapterManager
    Friend WithEvents Vgd1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Vgd2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Vgd3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Vgd4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Vgd5TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Vgd6TextBox As System.Windows.Forms.TextBox
    Friend WithEvents VkjhhTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Tqwe As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButton14 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton13 As System.Windows.Forms.RadioButton
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents RadioButton18 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton17 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton16 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton15 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton19 As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents RadioButton20 As System.Windows.Forms.RadioButton
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
