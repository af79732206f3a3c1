''' <summary>
''' Holds one control binding per action as strings and fills them from controlconfig.ini in the
''' folder given by getkeymodul.pathofconfig. read_co reads the file as eleven label/value pairs and
''' keeps only the value of each pair.
''' </summary>
Public Class cMKKEYCONFIG
    Public name_of_config As String
    Public path_of_config As String
    Dim my_dummy_co As String
    Public forward_co As String
    Public backward_co As String
    Public moveleft_co As String
    Public moveright_co As String
    Public lokup_co As String
    Public lokdown_co As String
    Public jump_co As String
    Public duck_co As String
    Public firstfire_co As String
    Public seconfire_co As String
    Public use_co As String

    Public Sub read_co()
        ' FileOpen fails if file number 1 is already open elsewhere, so nothing else may hold that
        ' number during this call.
        FileOpen(1, getkeymodul.pathofconfig & "/controlconfig.ini", OpenMode.Input)
        Try
            ' Each label is read into my_dummy_co and thrown away. The values come in file order:
            ' forward, backward, left, right, duck, jump, both fires, look up, look down, use.
            ' That differs from the field order above, so the Input calls must follow the file.
            Input(1, my_dummy_co)
            Input(1, forward_co)
            Input(1, my_dummy_co)
            Input(1, backward_co)
            Input(1, my_dummy_co)
            Input(1, moveleft_co)
            Input(1, my_dummy_co)
            Input(1, moveright_co)
            Input(1, my_dummy_co)
            Input(1, duck_co)
            Input(1, my_dummy_co)
            Input(1, jump_co)
            Input(1, my_dummy_co)
            Input(1, firstfire_co)
            Input(1, my_dummy_co)
            Input(1, seconfire_co)
            Input(1, my_dummy_co)
            Input(1, lokup_co)
            Input(1, my_dummy_co)
            Input(1, lokdown_co)
            Input(1, my_dummy_co)
            Input(1, use_co)
        Finally
            ' Closing in Finally frees file number 1 even when a read fails partway, and the
            ' fields read up to that point keep their new values.
            FileClose(1)
        End Try
        my_dummy_co = ""
    End Sub
End Class
