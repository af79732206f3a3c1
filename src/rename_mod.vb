''' <summary>
''' Turns the key code in GetKeyCode__keyconfig into a readable label in keyrealname__keyconfig: a
''' caller sets the code, calls do_rename, then reads the label. Most labels are German key names. A
''' code with no matching Case leaves keyrealname__keyconfig holding whatever it held before, so a
''' caller who needs a fresh result must clear it first or check for the old value.
''' </summary>
Module rename_mod
    Public Sub do_rename()
        'Das mit den Normalen Tasten
        Select Case GetKeyCode__keyconfig
            ' Number-pad digits are the consecutive codes 96 to 105, so code 96 + n gives
            ' "Numpad_n"; for example, 99 gives "Numpad_3".
            Case 96
                keyrealname__keyconfig = "Numpad_0"
            Case 97
                keyrealname__keyconfig = "Numpad_1"
            Case 98
                keyrealname__keyconfig = "Numpad_2"
            Case 99
                keyrealname__keyconfig = "Numpad_3"
            Case 100
                keyrealname__keyconfig = "Numpad_4"
            Case 101
                keyrealname__keyconfig = "Numpad_5"
            Case 102
                keyrealname__keyconfig = "Numpad_6"
            Case 103
                keyrealname__keyconfig = "Numpad_7"
            Case 104
                keyrealname__keyconfig = "Numpad_8"
            Case 105
                keyrealname__keyconfig = "Numpad_9"
            Case 110
                keyrealname__keyconfig = "Numpad_,"
            ' A single code serves both the number-pad Enter and the main Enter key, so one label
            ' names both.
            Case 13
                keyrealname__keyconfig = "Numpad_Enter & Eingabe Taste"
            ' The number-pad operators are not in code order: 106 is *, 107 is +, 109 is - and 111
            ' is /, while 108 has no case.
            Case 107
                keyrealname__keyconfig = "Numpad_+"
            Case 109
                keyrealname__keyconfig = "Numpad_-"
            Case 106
                keyrealname__keyconfig = "Numpad_*"
            Case 111
                keyrealname__keyconfig = "Numpad_/"
            Case 144
                keyrealname__keyconfig = "Numpad_Num"
            ' Arrow keys are codes 37 to 40, in the order left, up, right, down.
            Case 37
                keyrealname__keyconfig = "Cursor Pfeil Links"
            Case 38
                keyrealname__keyconfig = "Cursor Pfeil Hoch"
            Case 39
                keyrealname__keyconfig = "Cursor Pfeil Rechts"
            Case 40
                keyrealname__keyconfig = "Cursor Pfeil Runter"
            ' Letters A to Z are codes 65 to 90, each mapped to its capital letter, so 72 gives
            ' "H".
            Case 65
                keyrealname__keyconfig = "A"
            Case 66
                keyrealname__keyconfig = "B"
            Case 67
                keyrealname__keyconfig = "C"
            Case 68
                keyrealname__keyconfig = "D"
            Case 69
                keyrealname__keyconfig = "E"
            Case 70
                keyrealname__keyconfig = "F"
            Case 71
                keyrealname__keyconfig = "G"
            Case 72
                keyrealname__keyconfig = "H"
            Case 73
                keyrealname__keyconfig = "I"
            Case 74
                keyrealname__keyconfig = "J"
            Case 75
                keyrealname__keyconfig = "K"
            Case 76
                keyrealname__keyconfig = "L"
            Case 77
                keyrealname__keyconfig = "M"
            Case 78
                keyrealname__keyconfig = "N"
            Case 79
                keyrealname__keyconfig = "O"
            Case 80
                keyrealname__keyconfig = "P"
            Case 81
                keyrealname__keyconfig = "Q"
            Case 82
                keyrealname__keyconfig = "R"
            Case 83
                keyrealname__keyconfig = "S"
            Case 84
                keyrealname__keyconfig = "T"
            Case 85
                keyrealname__keyconfig = "U"
            Case 86
                keyrealname__keyconfig = "V"
            Case 87
                keyrealname__keyconfig = "W"
            Case 88
                keyrealname__keyconfig = "X"
            Case 89
                keyrealname__keyconfig = "Y"
            Case 90
                keyrealname__keyconfig = "Z"
            Case 220
                keyrealname__keyconfig = "^"
            ' Top-row digits run from 48 to 57, but 48 ("0") is listed after 57; case order does
            ' not affect the result because each code appears only once.
            Case 49
                keyrealname__keyconfig = "1"
            Case 50
                keyrealname__keyconfig = "2"
            Case 51
                keyrealname__keyconfig = "3"
            Case 52
                keyrealname__keyconfig = "4"
            Case 53
                keyrealname__keyconfig = "5"
            Case 54
                keyrealname__keyconfig = "6"
            Case 55
                keyrealname__keyconfig = "7"
            Case 56
                keyrealname__keyconfig = "8"
            Case 57
                keyrealname__keyconfig = "9"
            Case 48
                keyrealname__keyconfig = "0"
            Case 219
                keyrealname__keyconfig = "ß"
            Case 221
                keyrealname__keyconfig = "´"
            Case 9
                keyrealname__keyconfig = "Tabulator Taste(TAB)"
            Case 20
                keyrealname__keyconfig = "Shift Lock"
            ' Codes 16, 17 and 18 each give one label for their modifier key, and 18 is labelled
            ' for both Alt and Alt Gr.
            Case 16
                keyrealname__keyconfig = "Shift"
            Case 17
                keyrealname__keyconfig = "STRG"
            Case 18
                keyrealname__keyconfig = "ALT & ALT Gr"
            Case 8
                keyrealname__keyconfig = "Löschen"
            ' The space bar's label starts with a space character, which shows as a leading blank
            ' wherever the label is displayed.
            Case 32
                keyrealname__keyconfig = " Leer"
            ' Codes 33 to 36, 45 and 46 form the navigation block and get their German key-cap
            ' names; for example, 35 gives "Ende".
            Case 46
                keyrealname__keyconfig = "Entf"
            Case 35
                keyrealname__keyconfig = "Ende"
            Case 34
                keyrealname__keyconfig = "Bild Ab"
            Case 33
                keyrealname__keyconfig = "Bild Auf"
            Case 36
                keyrealname__keyconfig = "POS1"
            Case 45
                keyrealname__keyconfig = "Einfg"
            Case 19
                keyrealname__keyconfig = "Pause/Untbr"
            ' This is the last case: any code not listed above leaves keyrealname__keyconfig as it
            ' was.
            Case 145
                keyrealname__keyconfig = "Rollen"

        End Select
    End Sub
End Module
