''' <summary>
''' Loads only the key codes from controlconfig.ini into public string fields. read_co walks the
''' file in the order write_config wrote it, dropping each display-name field into my_dummy_co and
''' keeping the code field that follows it.
''' </summary>
Module read_config_mod
    Public name_of_config As String
    Public path_of_config As String
    Private my_dummy_co As String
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
        FileOpen(1, pathofconfig & "/controlconfig.ini", OpenMode.Input)
        Try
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
            ' The look-up and look-down codes sit in the luckup and luckdown slots, after the fire
            ' codes, so the read order must follow the file and not these field declarations.
            Input(1, lokup_co)
            Input(1, my_dummy_co)
            Input(1, lokdown_co)
            Input(1, my_dummy_co)
            Input(1, use_co)
        Finally
            FileClose(1)
        End Try


        my_dummy_co = ""
    End Sub
End Module
