''' <summary>
''' Saves and restores the key bindings shown on KeybordConfigurationForm.mainform, using the file
''' controlconfig.ini in the folder held in pathofconfig. write_config writes twenty-two fields, one
''' per line, as a pair for each of eleven actions: first the text box with the key's display name,
''' then its matching _code text box. read_config reads the same fields back into the same boxes in
''' the same order, so the two lists must stay in step. read_co in read_config_mod also depends on
''' this exact order. All three routines use file number 1, so none may run while another holds that
''' number open.
''' </summary>
Module Read_Write_config_Modul
    Public Sub write_config()
        ' OpenMode.Output creates the file or overwrites it completely, so each save replaces
        ' every stored binding instead of appending to them.
        FileOpen(1, pathofconfig & "/controlconfig.ini", OpenMode.Output)
        ' WriteLine writes each string in quotes on its own line, so Input later reads it back as
        ' one field even if it holds commas or spaces.
        WriteLine(1, KeybordConfigurationForm.mainform.moveforwardtxt.Text)
        WriteLine(1, KeybordConfigurationForm.mainform.moveforwardtxt_code.Text)
        WriteLine(1, KeybordConfigurationForm.mainform.movebackwardtxt.Text)
        WriteLine(1, KeybordConfigurationForm.mainform.movebackwardtxt_code.Text)
        WriteLine(1, KeybordConfigurationForm.mainform.movelefttxt.Text)
        WriteLine(1, KeybordConfigurationForm.mainform.movelefttxt_code.Text)
        WriteLine(1, KeybordConfigurationForm.mainform.moverighttxt.Text)
        WriteLine(1, KeybordConfigurationForm.mainform.moverighttxt_code.Text)
        WriteLine(1, KeybordConfigurationForm.mainform.ducktxt.Text)
        WriteLine(1, KeybordConfigurationForm.mainform.ducktxt_code.Text)
        WriteLine(1, KeybordConfigurationForm.mainform.jumptxt.Text)
        WriteLine(1, KeybordConfigurationForm.mainform.jumptxt_code.Text)
        WriteLine(1, KeybordConfigurationForm.mainform.firstfiretxt.Text)
        WriteLine(1, KeybordConfigurationForm.mainform.firstfiretxt_code.Text)
        WriteLine(1, KeybordConfigurationForm.mainform.seconfiretxt.Text)
        WriteLine(1, KeybordConfigurationForm.mainform.seconfiretxt_code.Text)
        WriteLine(1, KeybordConfigurationForm.mainform.luckuptxt.Text)
        WriteLine(1, KeybordConfigurationForm.mainform.luckuptxt_code.Text)
        WriteLine(1, KeybordConfigurationForm.mainform.luckdowntxt.Text)
        WriteLine(1, KeybordConfigurationForm.mainform.luckdowntxt_code.Text)
        WriteLine(1, KeybordConfigurationForm.mainform.usetxt.Text)
        WriteLine(1, KeybordConfigurationForm.mainform.usetxt_code.Text)
        FileClose(1)
    End Sub
    Public Sub read_config()
        FileOpen(1, pathofconfig & "/controlconfig.ini", OpenMode.Input)
        ' The Try begins only after FileOpen, so a missing file raises an error before any text
        ' box changes. A file with too few fields raises partway through, leaving the earlier
        ' boxes already overwritten.
        Try
            Input(1, KeybordConfigurationForm.mainform.moveforwardtxt.Text)
            Input(1, KeybordConfigurationForm.mainform.moveforwardtxt_code.Text)
            Input(1, KeybordConfigurationForm.mainform.movebackwardtxt.Text)
            Input(1, KeybordConfigurationForm.mainform.movebackwardtxt_code.Text)
            Input(1, KeybordConfigurationForm.mainform.movelefttxt.Text)
            Input(1, KeybordConfigurationForm.mainform.movelefttxt_code.Text)
            Input(1, KeybordConfigurationForm.mainform.moverighttxt.Text)
            Input(1, KeybordConfigurationForm.mainform.moverighttxt_code.Text)
            Input(1, KeybordConfigurationForm.mainform.ducktxt.Text)
            Input(1, KeybordConfigurationForm.mainform.ducktxt_code.Text)
            Input(1, KeybordConfigurationForm.mainform.jumptxt.Text)
            Input(1, KeybordConfigurationForm.mainform.jumptxt_code.Text)
            Input(1, KeybordConfigurationForm.mainform.firstfiretxt.Text)
            Input(1, KeybordConfigurationForm.mainform.firstfiretxt_code.Text)
            Input(1, KeybordConfigurationForm.mainform.seconfiretxt.Text)
            Input(1, KeybordConfigurationForm.mainform.seconfiretxt_code.Text)
            Input(1, KeybordConfigurationForm.mainform.luckuptxt.Text)
            Input(1, KeybordConfigurationForm.mainform.luckuptxt_code.Text)
            Input(1, KeybordConfigurationForm.mainform.luckdowntxt.Text)
            Input(1, KeybordConfigurationForm.mainform.luckdowntxt_code.Text)
            Input(1, KeybordConfigurationForm.mainform.usetxt.Text)
            Input(1, KeybordConfigurationForm.mainform.usetxt_code.Text)
        Finally
            FileClose(1)
        End Try
    End Sub
End Module
