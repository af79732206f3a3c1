Public Class getkey
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'Dieser Aufruf ist für den Windows Form-Designer erforderlich.
        InitializeComponent()

    End Sub

#Region " KeyDown "
    Private Sub getkey_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        GetKeyCode__keyconfig = e.KeyValue
        Call do_rename()
        Call edittxt(GetKeyCode__keyconfig, keyrealname__keyconfig)
        ' The form closes whether edittxt accepted the key or refused it, so another try needs the
        ' form shown again.
        Me.Close()
    End Sub
#End Region

#Region " Load "
    Private Sub getkey_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

#End Region
End Class
