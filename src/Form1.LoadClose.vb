' Shows the local host's IP address, host name, date and time in the status bar, both when the
' form loads and on each Timer1 tick. If lookup fails, it shows a loopback address and dashes
' instead. On load it also sizes the form to the primary screen and refreshes the report viewers.
' On closing it asks for confirmation unless Chiudi1 is 1.
Imports System.Net
Imports Microsoft.Win32
Imports System.Data.OleDb
Imports Microsoft.Reporting.WinForms

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Public Property Cancel As Boolean


    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TabControl2.Visible = False
        Panel6.Visible = False
        Panel7.Visible = False

        ' Height and width come from the primary screen's full pixel bounds, so the form matches
        ' that screen's resolution.
        Me.Height = Screen.PrimaryScreen.Bounds.Height
        Me.Width = Screen.PrimaryScreen.Bounds.Width

        Dim Address As IPAddress
        Dim Address1 As IPHostEntry


        Try

            ' Uses the first entry of the host's address list; a DNS failure or an empty list
            ' jumps to the Catch.
            Address = Dns.GetHostByName(Dns.GetHostName.ToString).AddressList(0)
            ToolStripStatusLabel2.Text = "Indirizzo IP:  " & Address.ToString
            Address1 = Dns.GetHostEntry(Address.ToString)
            ToolStripStatusLabel1.Text = "Nome PC:  " & Address1.HostName.ToString
            ToolStripStatusLabel3.Text = "Data corrente: " & Now.Date.ToString.Substring(0, 10)
            ' TimeOfDay text such as "14:05:09.1234567" is cut to its first eight characters,
            ' giving "14:05:09".
            ToolStripStatusLabel4.Text = "Ora corrente: " & Now.TimeOfDay.ToString.Substring(0, 8)
            ToolStripStatusLabel5.Text = "Release by Mario Rossi 2018 versione 1.0"
        Catch ex As Exception
            ToolStripStatusLabel2.Text = "Indirizzo IP:  " & "127.0.0.1"
            ToolStripStatusLabel1.Text = "Nome PC:  " & "---------"
            ToolStripStatusLabel3.Text = "Data corrente: " & Now.Date.ToString.Substring(0, 10)
            ToolStripStatusLabel4.Text = "Ora corrente: " & Now.TimeOfDay.ToString.Substring(0, 8)

        End Try
        ' Resetting Chiudi1 to 0 makes closing ask for confirmation.
        Chiudi1 = 0

        Me.ReportViewer1.RefreshReport()
        Me.ReportViewer2.RefreshReport()
        Me.ReportViewer3.RefreshReport()
        Me.ReportViewer3.RefreshReport()
        Me.ReportViewer3.RefreshReport()
        Me.ReportViewer4.RefreshReport()
        Me.ReportViewer5.RefreshReport()

    End Sub

    ' ORA E DATA IN BASSO IN STATUS
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Any failure below jumps to label 1983, which writes the fallback status texts.
        On Error GoTo 1983
        Dim Address As IPAddress
        Dim Address1 As IPHostEntry

        Address = Dns.GetHostByName(Dns.GetHostName.ToString).AddressList(0)
        ToolStripStatusLabel2.Text = "Indirizzo IP:  " & Address.ToString
        Address1 = Dns.GetHostEntry(Address.ToString)
        ToolStripStatusLabel1.Text = "Nome PC:  " & Address1.HostName.ToString
        ToolStripStatusLabel3.Text = "Data corrente: " & Now.Date.ToString.Substring(0, 10)
        ToolStripStatusLabel4.Text = "Ora corrente: " & Now.TimeOfDay.ToString.Substring(0, 8)

        Exit Sub

1983:

        ToolStripStatusLabel2.Text = "Indirizzo IP:  " & "127.0.0.1"
        ToolStripStatusLabel1.Text = "Nome PC:  " & "---------"
        ToolStripStatusLabel3.Text = "Data corrente: " & Now.Date.ToString.Substring(0, 10)
        ToolStripStatusLabel4.Text = "Ora corrente: " & Now.TimeOfDay.ToString.Substring(0, 8)

    End Sub

    Private Sub FileToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FileToolStripMenuItem.Click

    End Sub

    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        Dim Risposta3
        ' With Chiudi1 at 1, End stops the process at once without asking.
        If Chiudi1 = 1 Then
            End

        End If
        ' DefaultButton2 makes No the default, so pressing Enter keeps the program open.
        Risposta3 = MsgBox("Chiudere il Programma?", MsgBoxStyle.YesNo + MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2, "Chiudi")
        If Risposta3 = vbYes Then
            End

        Else
            ' Setting e.Cancel stops the close, so the form stays open.
            e.Cancel = True


        End If


    End Sub



End Class
