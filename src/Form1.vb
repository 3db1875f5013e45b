' Declares the controls of the main form: a status strip with four labels, a timer, a menu with
' File, tables, utilities, queries and help items, a toolbar, and a tab control. The tabs hold
' check boxes, combo boxes, masked and plain text boxes, three grids, a list view, a list box and
' a report viewer. Every control field is Friend WithEvents, so any Form1 method can receive its
' events through a Handles clause, and other code in the assembly can reach it. The Imports line
' brings the ReportViewer types into scope.
Imports Microsoft.Reporting.WinForms

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Assigning a different StatusStrip to this WithEvents field moves any Handles-clause handlers
    ''' to the new object. The same holds for every control field below.
    ''' </summary>
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel4 As System.Windows.Forms.ToolStripStatusLabel
    ''' <summary>
    ''' A System.Windows.Forms.Timer raises Tick on the UI thread through the message loop. A Tick
    ''' handler can therefore update the status labels directly, without Invoke. Tick never fires
    ''' while Enabled is False.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EsciToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabelleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GestioneCNSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SocietaCancellateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DepositarioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Despite its name this field is a ToolStripSeparator, not a menu item. It only draws a
    ''' dividing line in its menu, and a cast to ToolStripMenuItem would throw InvalidCastException.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents UtilitàToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CompattaDataBaseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ResettaDataBaseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' A TabControl shows only one page at a time. Controls on hidden pages still exist and keep
    ''' their values while another page is displayed.
    ''' </summary>
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Cbo4 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents L5 As System.Windows.Forms.Label
    Friend WithEvents C10 As System.Windows.Forms.CheckBox
    Friend WithEvents Cmd1 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Cbo3 As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' What Text returns depends on TextMaskFormat, which decides whether the mask's literal
    ''' characters are included. MaskCompleted tells whether every required position is filled,
    ''' which is worth checking before parsing the value. The same applies to M8, M9 and M10.
    ''' </summary>
    Friend WithEvents M1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Cbo2 As System.Windows.Forms.ComboBox
    Friend WithEvents L4 As System.Windows.Forms.Label
    Friend WithEvents L3 As System.Windows.Forms.Label
    Friend WithEvents Cbo1 As System.Windows.Forms.ComboBox
    Friend WithEvents L2 As System.Windows.Forms.Label
    Friend WithEvents L1 As System.Windows.Forms.Label
    Friend WithEvents C6 As System.Windows.Forms.CheckBox
    Friend WithEvents C5 As System.Windows.Forms.CheckBox
    Friend WithEvents C4 As System.Windows.Forms.CheckBox
    Friend WithEvents C9 As System.Windows.Forms.CheckBox
    Friend WithEvents C8 As System.Windows.Forms.CheckBox
    Friend WithEvents C7 As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents C3 As System.Windows.Forms.CheckBox
    Friend WithEvents C2 As System.Windows.Forms.CheckBox
    Friend WithEvents C1 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Once a DataSource is set, this grid's rows come from the binding, and calling Rows.Add
    ''' raises InvalidOperationException. DataGridView7 and DataGridView8 behave the same way.
    ''' </summary>
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Columns appear only when View is Details. SubItems(0) is the item's own Text, so extra
    ''' column values start at SubItems(1).
    ''' </summary>
    Friend WithEvents LV1 As System.Windows.Forms.ListView
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents M9 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents M8 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Cbo23 As System.Windows.Forms.ComboBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Cbo22 As System.Windows.Forms.ComboBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Cbo21 As System.Windows.Forms.ComboBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents T12 As System.Windows.Forms.TextBox
    Friend WithEvents Cbo17 As System.Windows.Forms.ComboBox
    Friend WithEvents T7 As System.Windows.Forms.TextBox
    Friend WithEvents L27 As System.Windows.Forms.Label
    Friend WithEvents DataGridView7 As System.Windows.Forms.DataGridView
    Friend WithEvents Cmd6 As System.Windows.Forms.Button
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents T13 As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Cbo24 As System.Windows.Forms.ComboBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents M10 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents T11 As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Cbo20 As System.Windows.Forms.ComboBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents T10 As System.Windows.Forms.TextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents T9 As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Cbo19 As System.Windows.Forms.ComboBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Cbo18 As System.Windows.Forms.ComboBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents T8 As System.Windows.Forms.TextBox
    Friend WithEvents L25 As System.Windows.Forms.Label
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Cmd7 As System.Windows.Forms.Button
    Friend WithEvents T14 As System.Windows.Forms.TextBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    ''' <summary>
    ''' This type comes from the Microsoft.Reporting.WinForms namespace imported at the top. A
    ''' report shows nothing until RefreshReport is called after its data sources are set.
    ''' </summary>
    Friend WithEvents ReportViewer5 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents C36 As System.Windows.Forms.CheckBox
    Friend WithEvents C37 As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents DataGridView8 As System.Windows.Forms.DataGridView
    Friend WithEvents Cbo25 As System.Windows.Forms.ComboBox
    Friend WithEvents C42 As System.Windows.Forms.CheckBox
    Friend WithEvents C41 As System.Windows.Forms.CheckBox
    Friend WithEvents InterrogazioniToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents L51 As System.Windows.Forms.Label
    ''' <summary>
    ''' Items holds plain Object values, each shown through ToString unless DisplayMember is set.
    ''' SelectedIndex is -1 when nothing is selected, so Items(SelectedIndex) must be guarded.
    ''' </summary>
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox

    ''' <summary>
    ''' Public, so any code holding a reference to this form can read or replace it, and every later
    ''' use sees the replacement. Built once when the form is created, as Diario's; database.mdb
    ''' must sit in the executable's folder.
    ''' </summary>
    Public ConnString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source= " & Application.StartupPath & "\database.mdb;Persist Security Info=False;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"           'Dichiaro la variabile ConString

    ''' <summary>
    ''' Dim at class level makes this a Private field of each Form1 instance. Integer starts at 0
    ''' until Form1 code assigns it. Unlike the Public ConnString, it cannot be read from outside
    ''' the class.
    ''' </summary>
    Dim Chiudi1 As Integer                'Variabile globale: Chiudi1 

End Class
