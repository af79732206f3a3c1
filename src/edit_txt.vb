' Binds a captured key to the action being edited on KeybordConfigurationForm.mainform, after
' first making sure no action already shows that key's name. Each action has two text boxes: one
' shows the key name, and its _code twin shows the numeric key code. The global
' posofkey__keyconfig holds the name of the box being edited and must be set before edittxt is
' called. A duplicate stops the call with a message and leaves every box unchanged.
Imports System.Windows.Forms

Module edit_txt
    ''' <summary>
    ''' The duplicate test compares only thename against the Text of all eleven name boxes, and the
    ''' first match ends the call. thecode is not compared, so the _code boxes play no part in
    ''' finding a duplicate.
    ''' </summary>
    Sub edittxt(ByVal thecode As Integer, ByVal thename As String)
        ' The box being edited is checked like the others, so pressing the key it already shows
        ' gives the warning instead of writing it again.
        If KeybordConfigurationForm.mainform.moveforwardtxt.Text = thename Then
            ' The German message tells the user that the chosen key is already taken. The title
            ' reads "Hinweis", and the box is shown with the Information style.
            MsgBox("Die von ihnen Gewälte tast ist schon vergeben!", MsgBoxStyle.Information, "Hinweis")
            Exit Sub
        End If

        If KeybordConfigurationForm.mainform.movebackwardtxt.Text = thename Then
            MsgBox("Die von ihnen Gewälte tast ist schon vergeben!", MsgBoxStyle.Information, "Hinweis")
            Exit Sub
        End If

        If KeybordConfigurationForm.mainform.movelefttxt.Text = thename Then
            MsgBox("Die von ihnen Gewälte tast ist schon vergeben!", MsgBoxStyle.Information, "Hinweis")
            Exit Sub
        End If

        If KeybordConfigurationForm.mainform.moverighttxt.Text = thename Then
            MsgBox("Die von ihnen Gewälte tast ist schon vergeben!", MsgBoxStyle.Information, "Hinweis")
            Exit Sub
        End If

        If KeybordConfigurationForm.mainform.ducktxt.Text = thename Then
            MsgBox("Die von ihnen Gewälte tast ist schon vergeben!", MsgBoxStyle.Information, "Hinweis")
            Exit Sub
        End If

        If KeybordConfigurationForm.mainform.jumptxt.Text = thename Then
            MsgBox("Die von ihnen Gewälte tast ist schon vergeben!", MsgBoxStyle.Information, "Hinweis")
            Exit Sub
        End If

        If KeybordConfigurationForm.mainform.firstfiretxt.Text = thename Then
            MsgBox("Die von ihnen Gewälte tast ist schon vergeben!", MsgBoxStyle.Information, "Hinweis")
            Exit Sub
        End If

        If KeybordConfigurationForm.mainform.seconfiretxt.Text = thename Then
            MsgBox("Die von ihnen Gewälte tast ist schon vergeben!", MsgBoxStyle.Information, "Hinweis")
            Exit Sub
        End If

        If KeybordConfigurationForm.mainform.luckuptxt.Text = thename Then
            MsgBox("Die von ihnen Gewälte tast ist schon vergeben!", MsgBoxStyle.Information, "Hinweis")
            Exit Sub
        End If

        If KeybordConfigurationForm.mainform.luckdowntxt.Text = thename Then
            MsgBox("Die von ihnen Gewälte tast ist schon vergeben!", MsgBoxStyle.Information, "Hinweis")
            Exit Sub
        End If

        If KeybordConfigurationForm.mainform.usetxt.Text = thename Then
            MsgBox("Die von ihnen Gewälte tast ist schon vergeben!", MsgBoxStyle.Information, "Hinweis")
            Exit Sub
        End If

        ' posofkey__keyconfig must match a box name exactly. A value not listed here matches no
        ' case, so nothing is written and no message appears, even though the duplicate checks
        ' above passed.
        Select Case posofkey__keyconfig
            Case "moveforwardtxt"
                ' For example, with posofkey__keyconfig set to "moveforwardtxt" and thename "W"
                ' shown in no box, moveforwardtxt gets "W" and moveforwardtxt_code gets the code.
                KeybordConfigurationForm.mainform.moveforwardtxt.Text = thename
                ' Assigning the Integer to Text turns it into its decimal string, so a code of 87
                ' is shown as "87".
                KeybordConfigurationForm.mainform.moveforwardtxt_code.Text = thecode
            Case "movebackwardtxt"
                KeybordConfigurationForm.mainform.movebackwardtxt.Text = thename
                KeybordConfigurationForm.mainform.movebackwardtxt_code.Text = thecode
            Case "movelefttxt"
                KeybordConfigurationForm.mainform.movelefttxt.Text = thename
                KeybordConfigurationForm.mainform.movelefttxt_code.Text = thecode
            Case "moverighttxt"
                KeybordConfigurationForm.mainform.moverighttxt.Text = thename
                KeybordConfigurationForm.mainform.moverighttxt_code.Text = thecode
            Case "ducktxt"
                KeybordConfigurationForm.mainform.ducktxt.Text = thename
                KeybordConfigurationForm.mainform.ducktxt_code.Text = thecode
            Case "jumptxt"
                KeybordConfigurationForm.mainform.jumptxt.Text = thename
                KeybordConfigurationForm.mainform.jumptxt_code.Text = thecode
            Case "firstfiretxt"
                KeybordConfigurationForm.mainform.firstfiretxt.Text = thename
                KeybordConfigurationForm.mainform.firstfiretxt_code.Text = thecode
            Case "seconfiretxt"
                KeybordConfigurationForm.mainform.seconfiretxt.Text = thename
                KeybordConfigurationForm.mainform.seconfiretxt_code.Text = thecode
            Case "luckuptxt"
                KeybordConfigurationForm.mainform.luckuptxt.Text = thename
                KeybordConfigurationForm.mainform.luckuptxt_code.Text = thecode
            Case "luckdowntxt"
                KeybordConfigurationForm.mainform.luckdowntxt.Text = thename
                KeybordConfigurationForm.mainform.luckdowntxt_code.Text = thecode
            ' Every case writes both boxes of its pair, which keeps the shown name and the stored
            ' code of an action in step.
            Case "usetxt"
                KeybordConfigurationForm.mainform.usetxt.Text = thename
                KeybordConfigurationForm.mainform.usetxt_code.Text = thecode
        End Select

    End Sub
End Module
