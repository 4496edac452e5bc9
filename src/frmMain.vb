' Declares the main window's state: two table-name constants, the Windows Forms controls and data
' components as WithEvents fields, and three private working fields. Because the fields are
' WithEvents, any procedure in this partial class with a matching Handles clause is attached to a
' control's events whenever that field is assigned. Typed datasets are paired with a BindingSource
' and a table adapter, so adapter fills reach bound controls through the binding source. The
' imports expose image-format types and the SQL Server Compact data provider.
Imports System.Drawing.Imaging
Imports System.Data.SqlServerCe

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Both constants hold the same literal. As Protected constants, their values are compiled into
    ''' every place that uses them, including derived forms, so changing one means rebuilding those
    ''' users.
    ''' </summary>
    Protected Const PRODUCT_TABLE_NAME As String = "school"
    Protected Const PRODUCT_TABLE As String = "school"
    ''' <summary>
    ''' Container that the designer pattern uses to track non-visual components so they are disposed
    ''' along with the form. It stays Nothing until something creates it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Friend visibility lets other code in the assembly reach these controls directly. Assigning a
    ''' new object to a WithEvents field detaches Handles procedures from the old object and
    ''' attaches them to the new one.
    ''' </summary>
    Friend WithEvents QtTextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Typed dataset, binding source, adapter and manager form one data chain. The adapter fills
    ''' the dataset, controls bind through the binding source, and the manager coordinates saving
    ''' changes across its adapters.
    ''' </summary>
    Friend WithEvents Database1DataSet2 As SchoolApp.Database1DataSet2
    Friend WithEvents WnformaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents WnformaTableAdapter As SchoolApp.Database1DataSet2TableAdapters.wnformaTableAdapter
    Friend WithEvents TableAdapterManager4 As SchoolApp.Database1DataSet2TableAdapters.TableAdapterManager
    Friend WithEvents ImagPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents TimsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Bphoto As System.Windows.Forms.Button
    ''' <summary>
    ''' Standard file-open dialog. A chosen path is only available through its properties after
    ''' ShowDialog returns OK.
    ''' </summary>
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    ''' <summary>
    ''' Second typed dataset with its own binding source and adapter. TableAdapterManager5 further
    ''' down belongs to this same adapter namespace.
    ''' </summary>
    Friend WithEvents Database2DataSet As SchoolApp.Database2DataSet
    Friend WithEvents VeriBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VeriTableAdapter As SchoolApp.Database2DataSetTableAdapters.veriTableAdapter
    Friend WithEvents St1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents St2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents St3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents St4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents St5TextBox As System.Windows.Forms.TextBox
    Friend WithEvents St6TextBox As System.Windows.Forms.TextBox
    Friend WithEvents St7TextBox As System.Windows.Forms.TextBox
    Friend WithEvents St8TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ZvTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ClassStreamsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KswSubjectToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ChangeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    ''' <summary>
    ''' Windows Forms timer whose Tick event runs on the UI thread, so its handlers can touch these
    ''' controls without marshalling.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Todelet As System.Windows.Forms.TextBox
    Friend WithEvents Butcance As System.Windows.Forms.Button
    Friend WithEvents Tmanage As System.Windows.Forms.TextBox
    Friend WithEvents TCNtman As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents AddPhotoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReportsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Tlogpass As System.Windows.Forms.TextBox
    Friend WithEvents ChangeResetCodeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TermyrToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents SchoolDetailsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Labeterm As System.Windows.Forms.Label
    Friend WithEvents Labyer As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents Lnewte As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    ''' <summary>
    ''' Third typed dataset chain, with the same fill and bind roles as the first two.
    ''' </summary>
    Friend WithEvents Database3DataSet1 As SchoolApp.Database3DataSet1
    Friend WithEvents TsubjectsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TsubjectsTableAdapter As SchoolApp.Database3DataSet1TableAdapters.tsubjectsTableAdapter
    Friend WithEvents TableAdapterManager7 As SchoolApp.Database3DataSet1TableAdapters.TableAdapterManager
    ''' <summary>
    ''' One text box per named subject. These are the only controls here that are declared next to
    ''' the third dataset's adapters.
    ''' </summary>
    Friend WithEvents MathsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EnglishTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KiswahiliTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ChemistryTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BiologyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PhysicsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GeographyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents HistoryTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Exa3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Exa4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents BgfhTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton11 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton10 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents StudentDetailsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ComboBox7 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Manager for the Database2DataSet adapters. It sits apart from TableAdapterManager4 and
    ''' TableAdapterManager7, so each dataset's saves go through its own manager.
    ''' </summary>
    Friend WithEvents TableAdapterManager5 As SchoolApp.Database2DataSetTableAdapters.TableAdapterManager

#End Region

    ''' <summary>
    ''' Plain string field that holds Nothing until assigned, so callers must handle that case
    ''' before using it.
    ''' </summary>
    Private imgName As String
    ''' <summary>
    ''' Untyped DataSet, unlike the designer's typed datasets. It is Nothing until instantiated, so
    ''' any access before creation throws.
    ''' </summary>
    Private dsPupils As DataSet

    ''' <summary>
    ''' Boolean field that starts False when the form object is constructed and keeps whatever value
    ''' is last assigned for the form's lifetime.
    ''' </summary>
    Private hasChanged As Boolean
End Class
