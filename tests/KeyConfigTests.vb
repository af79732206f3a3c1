Imports System.IO
Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' Tests the key-binding dialog and the game's two config readers against the controlconfig.ini
''' beside the program. Each form test opens the dialog so its Load fills 22 boxes, then reads them
''' back as name and code pairs in write_config's order. Keys reach getkey's KeyDown by reflection
''' once a shared field has named the target box. Tests that write first point the shared
''' pathofconfig at a fresh temporary folder, so the file beside the program is left as shipped.
''' </summary>
Public Class KeyConfigTests
    ' The shipped controlconfig.ini, in write_config's order.
    Private Shared ReadOnly shipped As String() = {"W", "87", "S", "83", "A", "65", "D", "68", "C", "67", " Leer", "32",
        "STRG", "17", "ALT & ALT Gr", "18", "Bild Auf", "33", "Bild Ab", "34", "E", "69"}

    ' Opens the dialog as Main does, so its Load reads the controlconfig.ini beside the program.
    Private Shared Function StartForm() As KeybordConfigurationForm
        Dim form As New KeybordConfigurationForm
        form.Show()
        Return form
    End Function

    ' The name and code boxes in write_config's order.
    Private Shared Function Fields(ByVal f As KeybordConfigurationForm) As String()
        ' Each action gives a name box and then a code box, so the 11 actions yield 22 strings:
        ' the name sits at an even index and its code just after it, so firstfire lands at indices
        ' 12 and 13.
        Return New TextBox() {f.moveforwardtxt, f.moveforwardtxt_code, f.movebackwardtxt, f.movebackwardtxt_code,
            f.movelefttxt, f.movelefttxt_code, f.moverighttxt, f.moverighttxt_code, f.ducktxt, f.ducktxt_code,
            f.jumptxt, f.jumptxt_code, f.firstfiretxt, f.firstfiretxt_code, f.seconfiretxt, f.seconfiretxt_code,
            f.luckuptxt, f.luckuptxt_code, f.luckdowntxt, f.luckdowntxt_code, f.usetxt, f.usetxt_code}.Select(Function(t) t.Text).ToArray()
    End Function

    ' Hands a key to getkey's KeyDown, after a DoubleClick has named the field.
    Private Shared Sub PressKey(ByVal field As String, ByVal code As Integer)
        ' This must be set before the key arrives, because it selects which box pair receives the
        ' name and the code.
        posofkey__keyconfig = field
        ' OnKeyDown is protected on Control, so reflection calls it on a new getkey that is never
        ' shown; CType(70, Keys) gives Keys.F.
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
            .Invoke(New getkey, {New KeyEventArgs(CType(code, Keys))})
    End Sub

    Private Shared Function TempFolder() As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        Return folder
    End Function

    <Fact>
    Public Sub Start_fills_every_field_from_the_shipped_file()
        Using form As KeybordConfigurationForm = StartForm()
            Assert.Same(form, KeybordConfigurationForm.mainform)
            Assert.Equal(shipped, Fields(form))
        End Using
    End Sub

    <Fact>
    Public Sub Rebind_sets_the_name_and_code_of_the_chosen_field()
        Using form As KeybordConfigurationForm = StartForm()
            PressKey("usetxt", 70)
            Assert.Equal("F", form.usetxt.Text)
            Assert.Equal("70", form.usetxt_code.Text)
            ' The first 20 entries are the first ten pairs, which must stay as shipped; only the
            ' use pair at indices 20 and 21 may change.
            Assert.Equal(shipped.Take(20), Fields(form).Take(20))
        End Using
    End Sub

    <Fact>
    Public Sub Refused_key_shows_the_notice_and_changes_nothing()
        Using form As KeybordConfigurationForm = StartForm()
            Dim notice As String = Nothing
            ' This is a Windows Forms timer, so its Tick runs through the message loop that keeps
            ' pumping while the notice is open, and it can read and close the notice while
            ' PressKey is still waiting.
            Dim closer As New Timer With {.Interval = 200}
            AddHandler closer.Tick, Sub()
                                        closer.Stop()
                                        ' The newest open form is taken as the notice; closing it
                                        ' lets PressKey return.
                                        Dim shown As Form = Application.OpenForms(Application.OpenForms.Count - 1)
                                        notice = shown.Text
                                        shown.Close()
                                    End Sub
            closer.Start()
            ' 87 is the code that forward already holds in the shipped file.
            PressKey("usetxt", 87)
            Assert.Equal("Hinweis", notice)
            Assert.Equal(shipped, Fields(form))
            ' F1 has no name in do_rename: it is neither refused nor bound.
            notice = Nothing
            closer.Start()
            PressKey("usetxt", 112)
            ' No notice appears for F1, so the timer must be stopped here, or a later tick would
            ' close whichever form is newest.
            closer.Stop()
            Assert.Null(notice)
            Assert.Equal(shipped, Fields(form))
        End Using
    End Sub

    <Fact>
    Public Sub Apply_writes_22_lines_in_write_config_order()
        Using form As KeybordConfigurationForm = StartForm()
            pathofconfig = TempFolder()
            PressKey("firstfiretxt", 110)
            form.applybutt.PerformClick()
            Dim expected As String() = CType(shipped.Clone(), String())
            ' Key 110 is named "Numpad_,", a name with a comma, and it replaces the firstfire pair
            ' at indices 12 and 13.
            expected(12) = "Numpad_,"
            expected(13) = "110"
            ' Each of the 22 lines is expected to hold one field wrapped in double quotes.
            Assert.Equal(expected.Select(Function(s) """" & s & """"), File.ReadAllLines(pathofconfig & "/controlconfig.ini"))
        End Using
    End Sub

    <Fact>
    Public Sub Ok_closes_the_form_and_writes_nothing()
        ' There is no Using here, because OK is expected to close and dispose the form itself.
        Dim form As KeybordConfigurationForm = StartForm()
        pathofconfig = TempFolder()
        PressKey("usetxt", 70)
        form.okbutt.PerformClick()
        Assert.True(form.IsDisposed)
        Assert.Empty(Directory.GetFiles(pathofconfig))
    End Sub

    <Fact>
    Public Sub Game_reads_the_codes_in_the_file_order()
        pathofconfig = AppDomain.CurrentDomain.BaseDirectory
        Dim config As New cMKKEYCONFIG
        config.read_co()
        ' These are the code halves of the shipped pairs, the odd indices.
        Dim codes As String() = {"87", "83", "65", "68", "67", "32", "17", "18", "33", "34", "69"}
        Assert.Equal(codes, {config.forward_co, config.backward_co, config.moveleft_co, config.moveright_co, config.duck_co,
            config.jump_co, config.firstfire_co, config.seconfire_co, config.lokup_co, config.lokdown_co, config.use_co})
        ' The module reader must agree with the class reader on every code.
        read_config_mod.read_co()
        Assert.Equal(codes, {read_config_mod.forward_co, read_config_mod.backward_co, read_config_mod.moveleft_co,
            read_config_mod.moveright_co, read_config_mod.duck_co, read_config_mod.jump_co, read_config_mod.firstfire_co,
            read_config_mod.seconfire_co, read_config_mod.lokup_co, read_config_mod.lokdown_co, read_config_mod.use_co})
    End Sub

    <Fact>
    Public Sub Names_with_a_comma_or_a_leading_space_read_back_in_place()
        Using form As KeybordConfigurationForm = StartForm()
            pathofconfig = TempFolder()
            form.firstfiretxt.Text = "Numpad_,"
            form.firstfiretxt_code.Text = "110"
            Dim written As String() = Fields(form)
            write_config()
            ' The boxes are cleared so that the equality below can only pass if read_config
            ' refills them from the file.
            form.jumptxt.Text = ""
            form.firstfiretxt.Text = ""
            form.usetxt_code.Text = ""
            read_config()
            Assert.Equal(written, Fields(form))
            Dim config As New cMKKEYCONFIG
            config.read_co()
            ' Each code must follow a hard name: " Leer", "Numpad_,", "ALT & ALT Gr" and "E".
            Assert.Equal({"32", "110", "18", "69"}, {config.jump_co, config.firstfire_co, config.seconfire_co, config.use_co})
        End Using
    End Sub

    <Fact>
    Public Sub Do_rename_names_keys_by_code()
        ' The entries are visited in the order added; 112 (F1) has no name, so the name stays at
        ' the M left by the entry for 77.
        Dim names As New Dictionary(Of Integer, String) From {{101, "Numpad_5"}, {53, "5"}, {77, "M"}, {112, "M"}}
        For Each pair In names
            GetKeyCode__keyconfig = pair.Key
            do_rename()
            Assert.Equal(pair.Value, keyrealname__keyconfig)
        Next
    End Sub
End Class
