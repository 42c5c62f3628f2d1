''' <summary>
''' Holds the program's shared state and helpers used across forms. converttolao turns a typed
''' character code into Lao text by writing it to the module field phasalao, so a caller must read
''' phasalao after each call, before the next call overwrites it. gettextlesson maps a lesson index
''' to a relative text file path. The three enable_game subs bring a game form back into use and
''' restart its Timer1 only when the matching Boolean flag is set.
''' </summary>
Module MainFunction
    ''' <summary>
    ''' Maps each printable ASCII code from 32 to 126, one Case per code, to the Lao text assigned
    ''' to that key. Some keys yield more than one code point: 65 gives a vowel sign plus a tone
    ''' mark, and 126 gives two letters. A code outside 32 to 126 matches no Case, so phasalao keeps
    ''' whatever the previous call left there. For example, 100 ('d') sets phasalao to "ກ".
    ''' </summary>
    Public Sub converttolao(ByVal do_asc As Integer)
        Select Case do_asc
            Case 32 ' space
                phasalao = " "
            Case 33 ' !
                phasalao = "1"
            Case 34 ' ""
                phasalao = "="
            Case 35 ' #
                phasalao = "3"
            Case 36 ' $
                phasalao = "4"
            Case 37 ' %
                phasalao = "໌"
            Case 38 ' &
                phasalao = "5"
            Case 39 ' '
                phasalao = "ງ"
            Case 40 ' (
                phasalao = "7"
            Case 41 ' )
                phasalao = "8"
            Case 42 ' *
                phasalao = "6"
            Case 43 ' +
                ' Two combining marks are stored together, so the result is two characters long.
                phasalao = "ໍ່"
            Case 44 ' ,
                phasalao = "ມ"
            Case 45 ' -
                phasalao = "ຊ"
            Case 46 ' .
                phasalao = "ໃ"
            Case 47 ' /
                phasalao = "ຝ"
            Case 48 ' 0
                phasalao = "ຂ"
            Case 49 ' 1
                phasalao = "ຢ"
            Case 50 ' 2
                phasalao = "ຟ"
            Case 51 ' 3
                phasalao = "ໂ"
            Case 52 ' 4
                phasalao = "ຖ"
            Case 53 ' 5
                phasalao = "ຸ"
            Case 54 ' 6
                phasalao = "ູ"
            Case 55 ' 7
                phasalao = "ຄ"
            Case 56 ' 8
                phasalao = "ຕ"
            Case 57 ' 9
                phasalao = "ຈ"
            Case 58 ' :
                phasalao = "%"
            Case 59 ' ;
                phasalao = "ວ"
            Case 60 ' <
                phasalao = "ໝ"
            Case 61 ' =
                phasalao = "ໍ"
            Case 62 ' >
                phasalao = "$"
            Case 63 ' ?
                phasalao = ")"
            Case 64 ' @
                phasalao = "2"
            Case 65 ' A
                phasalao = "ັ້"
            Case 66 ' B
                phasalao = "ຶ້"
            Case 67 ' C
                phasalao = "ຯ"
            Case 68 ' D
                phasalao = "."
            Case 69 ' E
                phasalao = "້ຳ"
            Case 70 ' F
                phasalao = ","
            Case 71 ' G
                phasalao = ":"
            Case 72 ' H
                phasalao = "໊"
            Case 73 ' I
                phasalao = "ຮ"
            Case 74 ' J
                phasalao = "໋"
            Case 75 ' K
                phasalao = "!"
            Case 76 ' L
                phasalao = "?"
            Case 77 ' M
                phasalao = "ໆ"
            Case 78 ' N
                phasalao = "ື້"
            Case 79 ' O
                phasalao = "ໜ"
            Case 80 ' P
                phasalao = "ຽ"
            Case 81 ' Q
                phasalao = "ົ້"
            Case 82 ' R
                phasalao = "_"
            Case 83 ' S
                phasalao = ";"
            Case 84 ' T
                phasalao = "+"
            Case 85 ' U
                phasalao = "ີ້"
            Case 86 ' V
                phasalao = "x"
            Case 87 ' W
                phasalao = "0"
            Case 88 ' X
                phasalao = "("
            Case 89 ' Y
                phasalao = "ິ້"
            Case 90 ' Z
                ' The four quotes form a VB literal for one double-quote character.
                phasalao = """"
            Case 91 ' [
                phasalao = "ບ"
            Case 92 ' \
                ' VB string literals have no escape sequences, so this is a single backslash.
                phasalao = "\"
            Case 93 ' ]
                phasalao = "ລ"
            Case 94 ' ^
                phasalao = "ຼ"
            Case 95 ' _
                phasalao = "9"
            Case 96 ' `
                phasalao = "*"
            Case 97 ' a
                phasalao = "ັ"
            Case 98 ' b
                phasalao = "ຶ"
            Case 99 ' c
                phasalao = "ແ"
            Case 100 ' d
                phasalao = "ກ"
            Case 101 ' e
                phasalao = "ຳ"
            Case 102 ' f
                phasalao = "ດ"
            Case 103 ' g
                phasalao = "ເ"
            Case 104 ' h
                phasalao = "້"
            Case 105 ' i
                phasalao = "ຣ"
            Case 106 ' j
                phasalao = "່"
            Case 107 ' k
                phasalao = "າ"
            Case 108 ' l
                phasalao = "ສ"
            Case 109 ' m
                phasalao = "ທ"
            Case 110 ' n
                phasalao = "ື"
            Case 111 ' o
                phasalao = "ນ"
            Case 112 ' p
                phasalao = "ຍ"
            Case 113 ' q
                phasalao = "ົ"
            Case 114 ' r
                phasalao = "ພ"
            Case 115 ' s
                phasalao = "ຫ"
            Case 116 ' t
                phasalao = "ະ"
            Case 117 ' u
                phasalao = "ີ"
            Case 118 ' v
                phasalao = "ອ"
            Case 119 ' w
                phasalao = "ໄ"
            Case 120 ' x
                phasalao = "ປ"
            Case 121 ' y
                phasalao = "ິ"
            Case 122 ' z
                phasalao = "ຜ"
            Case 123 ' {
                phasalao = "-"
            Case 124 ' |
                phasalao = "|"
            Case 125 ' }
                phasalao = "/"
            Case 126 ' ~
                ' The only key in the table that produces two base letters.
                phasalao = "ຫຼ"
        End Select

    End Sub
    ''' <summary>
    ''' Returns the relative path of the practice text file for lesson index t. 1 gives key2.txt, 2
    ''' gives key3.txt and 3 gives key4.txt, so the file number is always one more than t. Any other
    ''' value matches no Case and leaves text unassigned, so the function returns Nothing.
    ''' </summary>
    Public Function gettextlesson(ByVal t As Integer) As String
        Dim text As String
        Select Case t
            Case 1
                ' The path has no drive or root, so whatever opens it resolves it against the
                ' current working directory.
                text = "lessontext\key2.txt"
            Case 2
                text = "lessontext\key3.txt"
            Case 3
                text = "lessontext\key4.txt"
        End Select
        Return text
    End Function
    ''' <summary>
    ''' Flags read by the enable_game subs below. Each flag decides whether re-enabling its game
    ''' form also restarts that form's Timer1.
    ''' </summary>
    Public kob_boolean As Boolean = False
    Public sea_boolean As Boolean = False
    Public car_boolean As Boolean = False
    ''' <summary>
    ''' Re-enables the game_kob form. Its timer is turned back on only when kob_boolean is True, so
    ''' the flag must be set before this call for the game to resume.
    ''' </summary>
    Public Sub enable_gamekob()
        game_kob.Enabled = True
        If (kob_boolean) Then
            game_kob.Timer1.Enabled = True
        End If
    End Sub
    Public Sub enable_gamesea()
        game_sea.Enabled = True
        If (sea_boolean) Then
            game_sea.Timer1.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Follows the same pattern as the other two subs. When car_boolean is True, it also calls
    ''' loadflash with drivingcar.swf after starting the timer, so the animation is loaded again
    ''' every time the form is re-enabled with the flag set.
    ''' </summary>
    Public Sub enable_gamecar()
        game_car.Enabled = True
        If (car_boolean) Then
            game_car.Timer1.Enabled = True
            game_car.loadflash("drivingcar.swf")
        End If
    End Sub
    ''' <summary>
    ''' Holds the output of converttolao.
    ''' </summary>
    Public phasalao As String
    Public numlesson As String 'ເກັບເລກບົດຫມວດ
    Public mytime As Integer
    Public nlesson As Integer
    Public mybooleantime As Boolean
    Public formwork As String 'ເກັບຊື່ form
    Public gettimetyping As Integer
    Public gethelp As String
    Public typed_gm As Integer
End Module
