' Hosts a Windows Forms key-configuration window that is also the program's entry point. On load,
' it publishes itself through a shared field, stores the startup folder in
' getkeymodul.pathofconfig and calls read_config. Double-clicking an action's text box writes that
' box's name into getkeymodul.posofkey__keyconfig and then opens one reused getkey dialog modally.
' Apply calls write_config, and OK only closes the form.
Imports System
Imports System.Windows.Forms

Public Class KeybordConfigurationForm
    ''' <summary>
    ''' This single dialog instance is reused by every double-click handler and is disposed only
    ''' when this form closes.
    ''' </summary>
    Private getthekey As New getkey

	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

		'Add any initialization after the InitializeComponent() call
	End Sub

    ''' <summary>
    ''' This is Nothing until the Load handler assigns it.
    ''' </summary>
    Public Shared mainform As KeybordConfigurationForm

    <STAThread()> _
    Shared Sub Main()
        ' Application.Run blocks until this form closes, and then Main returns and the program
        ' ends.
        Application.Run(New KeybordConfigurationForm)
    End Sub

    Private Sub KeybordConfigurationForm_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        ' Dispose runs after the form has closed, so no double-click handler can reach the
        ' disposed dialog afterwards.
        getthekey.Dispose()
        getthekey = Nothing
    End Sub

    Private Sub moveforwardtxt_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles moveforwardtxt.DoubleClick
        ' Stored before the modal dialog opens. Each string equals the clicked control's Name.
        getkeymodul.posofkey__keyconfig = "moveforwardtxt"
        ' ShowDialog blocks until getkey closes, so no other double-click on this form can
        ' overwrite the stored name while the dialog is open.
        getthekey.ShowDialog()
    End Sub
    Private Sub movebackwardtxt_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles movebackwardtxt.DoubleClick
        getkeymodul.posofkey__keyconfig = "movebackwardtxt"
        getthekey.ShowDialog()
    End Sub
    Private Sub movelefttxt_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles movelefttxt.DoubleClick
        getkeymodul.posofkey__keyconfig = "movelefttxt"
        getthekey.ShowDialog()
    End Sub
    Private Sub moverighttxt_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles moverighttxt.DoubleClick
        getkeymodul.posofkey__keyconfig = "moverighttxt"
        getthekey.ShowDialog()
    End Sub
    Private Sub jumptxt_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles jumptxt.DoubleClick
        getkeymodul.posofkey__keyconfig = "jumptxt"
        getthekey.ShowDialog()
    End Sub
    Private Sub ducktxt_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ducktxt.DoubleClick
        getkeymodul.posofkey__keyconfig = "ducktxt"
        getthekey.ShowDialog()
    End Sub
    Private Sub firstfiretxt_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles firstfiretxt.DoubleClick
        getkeymodul.posofkey__keyconfig = "firstfiretxt"
        getthekey.ShowDialog()
    End Sub
    Private Sub seconfiretxt_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles seconfiretxt.DoubleClick
        getkeymodul.posofkey__keyconfig = "seconfiretxt"
        getthekey.ShowDialog()
    End Sub
    Private Sub KeybordConfigurationForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both shared values are assigned before read_config is called.
        mainform = Me
        getkeymodul.pathofconfig = Application.StartupPath
        read_config()
    End Sub
    Private Sub applybutt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles applybutt.Click
        ' Apply writes without closing the form.
        write_config()
    End Sub

    Private Sub okbutt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles okbutt.Click
        ' OK closes without calling write_config, so this form does not write changes that were
        ' never applied.
        Me.Close()
    End Sub

    Private Sub luckuptxt_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles luckuptxt.DoubleClick
        getkeymodul.posofkey__keyconfig = "luckuptxt"
        getthekey.ShowDialog()
    End Sub
    Private Sub luckdowntxt_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles luckdowntxt.DoubleClick
        getkeymodul.posofkey__keyconfig = "luckdowntxt"
        getthekey.ShowDialog()
    End Sub
    Private Sub usetxt_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles usetxt.DoubleClick
        getkeymodul.posofkey__keyconfig = "usetxt"
        getthekey.ShowDialog()
    End Sub
End Class
