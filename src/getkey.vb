Public Class getkey

    Public Sub New()
        MyBase.New()

        'Dieser Aufruf ist für den Windows Form-Designer erforderlich.
        InitializeComponent()

    End Sub

#Region " KeyDown "
    Private Sub getkey_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        GetKeyCode__keyconfig = e.KeyValue
        ' do_rename leaves the name as it is for a key it does not list, so a key it does not name
        ' is not bound at all.
        keyrealname__keyconfig = ""
        Call do_rename()
        If keyrealname__keyconfig <> "" Then
            Call edittxt(GetKeyCode__keyconfig, keyrealname__keyconfig)
        End If
        ' The form closes whether edittxt accepted the key or refused it, or the key had no name, so
        ' another try needs the form shown again.
        Me.Close()
    End Sub
#End Region

#Region " Load "
    Private Sub getkey_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

#End Region
End Class
