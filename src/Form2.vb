' Designer-side partial class of a Windows Forms form: it holds the form's control fields, its
' data-binding objects and a few plain fields, and it ties the form's lifetime to a component
' container. The constructor calls InitializeComponent. Dispose releases the container before the
' base form cleans up. The controls, the typed DataSet, the BindingSource and the table adapters
' are all Friend fields, so other code in the same assembly can reach them directly.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The constructor takes no arguments and only calls InitializeComponent. The fields below have
    ''' no initializers, so every one of them stays Nothing until something assigns it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes MyBase.Dispose run even if disposing the container throws, so the
        ' form's own cleanup is never skipped.
        Try
            ' When disposing is False, the call comes from finalization and other managed objects
            ' must not be touched. The null check covers a form whose container was never
            ' assigned.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This is always passed the same disposing flag, so the base class takes the same
            ' path, managed or finalizer-only.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring a field WithEvents lets Handles clauses bind to it. Assigning a new control to the
    ''' field moves those handlers to the new object.
    ''' </summary>
    Friend WithEvents eta As System.Windows.Forms.TextBox
    Friend WithEvents q1 As System.Windows.Forms.TextBox
    Friend WithEvents mta As System.Windows.Forms.TextBox
    Friend WithEvents cta As System.Windows.Forms.TextBox
    Friend WithEvents rta As System.Windows.Forms.TextBox
    Friend WithEvents ata As System.Windows.Forms.TextBox
    Friend WithEvents sta As System.Windows.Forms.TextBox
    Friend WithEvents hta As System.Windows.Forms.TextBox
    Friend WithEvents kta As System.Windows.Forms.TextBox
    Friend WithEvents gta As System.Windows.Forms.TextBox
    Friend WithEvents pta As System.Windows.Forms.TextBox
    Friend WithEvents bta As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents ex3 As System.Windows.Forms.Label
    Friend WithEvents Lco1 As System.Windows.Forms.Label
    Friend WithEvents Lco2 As System.Windows.Forms.Label
    Friend WithEvents RtpiTextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' There are twelve CheckBox fields, declared from 12 down to 1. Declaration order has no
    ''' effect on layout or behaviour.
    ''' </summary>
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Lm As System.Windows.Forms.Label
    Friend WithEvents Le As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Lk As System.Windows.Forms.Label
    Friend WithEvents Lc As System.Windows.Forms.Label
    Friend WithEvents Lb As System.Windows.Forms.Label
    Friend WithEvents Lp As System.Windows.Forms.Label
    Friend WithEvents Ljg As System.Windows.Forms.Label
    Friend WithEvents Lh As System.Windows.Forms.Label
    Friend WithEvents Lr As System.Windows.Forms.Label
    Friend WithEvents Ls As System.Windows.Forms.Label
    Friend WithEvents Lar As System.Windows.Forms.Label
    Friend WithEvents Laco As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents IdfTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    ''' <summary>
    ''' The typed DataSet, the BindingSource, the table adapter and the TableAdapterManager are also
    ''' WithEvents Friend fields, so their events can be handled here and other classes in the
    ''' assembly can reach them.
    ''' </summary>
    Friend WithEvents Database3DataSet4 As SchoolApp.Database3DataSet4
    Friend WithEvents RemembBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RemembTableAdapter As SchoolApp.Database3DataSet4TableAdapters.remembTableAdapter
    Friend WithEvents TableAdapterManager1 As SchoolApp.Database3DataSet4TableAdapters.TableAdapterManager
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
    Friend WithEvents Label2 As System.Windows.Forms.Label
    ''' <summary>
    ''' There are twelve Tex fields, declared out of numeric order. Code that treats them as a
    ''' sequence has to name each one, since no array groups them.
    ''' </summary>
    Friend WithEvents Tex12 As System.Windows.Forms.TextBox
    Friend WithEvents Tex11 As System.Windows.Forms.TextBox
    Friend WithEvents Tex10 As System.Windows.Forms.TextBox
    Friend WithEvents Tex8 As System.Windows.Forms.TextBox
    Friend WithEvents Tex1 As System.Windows.Forms.TextBox
    Friend WithEvents Tex2 As System.Windows.Forms.TextBox
    Friend WithEvents Tex3 As System.Windows.Forms.TextBox
    Friend WithEvents Tex6 As System.Windows.Forms.TextBox
    Friend WithEvents Tex4 As System.Windows.Forms.TextBox
    Friend WithEvents Tex5 As System.Windows.Forms.TextBox
    Friend WithEvents Tex9 As System.Windows.Forms.TextBox
    Friend WithEvents Tex7 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button

    ''' <summary>
    ''' Dim at class level makes this field Private. It holds no DataSet until one is assigned, and
    ''' it is separate from the typed Database3DataSet4 field.
    ''' </summary>
    Dim dsPupil As DataSet
    ''' <summary>
    ''' The image name starts as Nothing, so code reading it must handle the unassigned case.
    ''' </summary>
    Dim imgName As String ' Name of the image
    ''' <summary>
    ''' No constructor parameter sets this reference. It stays Nothing until the code that opens
    ''' this form assigns it.
    ''' </summary>
    Friend MainForm As frmMain 'To make accessible our main form

End Class
