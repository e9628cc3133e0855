' Shows a percentage for a chosen two-card combination of ranks, plus a suited flag, in a window
' with its own close, minimize, drag and mute controls. Each rank label click stores a rank in
' Var_Col_1 or Var_Col_2 and calls Col_1_Change or Col_2_Change, which repaint that row's
' highlight, run Test_Color and then Recalculate_Value. That order matters because Test_Color
' clears Var_Color for equal ranks, and Recalculate_Value reads Var_Color to pick its lookup table
' before passing the number to Write_Value. The drag handlers share the Var_Form_Moving fields,
' and Button_Beep reads Var_Sound.
Option Explicit On

Public Class Form1

    ''' <summary>
    ''' Set only by Recalculate_Value, which resets it to 0 before each lookup; Write_Value reads it
    ''' for both the label text and the colour band.
    ''' </summary>
    Private Var_Value As Integer    'Numero da scrivere sul display
    ''' <summary>
    ''' Holds one rank character from "AKQJT98765432"; the L1x click handlers write it, and
    ''' Col_1_Change highlights the matching label.
    ''' </summary>
    Private Var_Col_1 As String     'Carta 1
    ''' <summary>
    ''' Same role as Var_Col_1 for the second row of labels, written by the L2x click handlers.
    ''' </summary>
    Private Var_Col_2 As String     'Carta 2
    ''' <summary>
    ''' Chooses the suited table in Recalculate_Value when True; Test_Color forces it to False
    ''' whenever both ranks are equal, so a pair is always looked up in the other table.
    ''' </summary>
    Private Var_Color As Boolean    'Suited = True
    ''' <summary>
    ''' Read by Button_Beep; it still holds its default False while Form1_Load runs
    ''' Recalculate_Value, so no sound plays at startup.
    ''' </summary>
    Private Var_Sound As Boolean    'Suono = TRUE

    'Variabili per il movimento della Form
    Private Var_Form_Screen_X As Integer
    Private Var_Form_Screen_Y As Integer
    ''' <summary>
    ''' Set by MouseDown and cleared by MouseUp on Move_picturebox; MouseMove only moves the form
    ''' while it is True.
    ''' </summary>
    Private Var_Form_Moving As Boolean = False 'True = Form trascinata con il mouse
    ''' <summary>
    ''' Screen coordinates of the pointer at the last processed drag step, so each MouseMove applies
    ''' only the movement since the previous one.
    ''' </summary>
    Private Var_Form_Moving_X As Integer 'Indica il punto di origine del movimento
    Private Var_Form_Moving_Y As Integer 'Indica il punto di origine del movimento


    ''' <summary>
    ''' Puts the form in its start state: both rows on ace, with the suited flag then cleared
    ''' because the two ranks are equal.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'Reset values
        Var_Col_1 = "A"
        Var_Col_2 = "A"
        ' Only the ace labels are highlighted directly here; every other label keeps its designer
        ' colour until a Col_1_Change or Col_2_Change resets each row.
        L1A.BackColor = Color.Yellow
        L2A.BackColor = Color.Yellow
        ' Test_Color reads the current Var_Color, so it is set first; with two aces the next call
        ' turns it back to False and paints LColor silver.
        Var_Color = True

        Var_Color = Test_Color()

        ' Runs before Var_Sound is set below, so the Button_Beep inside it stays silent on load.
        Recalculate_Value()

        'Ricenra della schermata
        Var_Form_Screen_X = My.Computer.Screen.WorkingArea.Left + Int(My.Computer.Screen.WorkingArea.Size.Width / 2 - Me.Width / 2)
        Var_Form_Screen_Y = My.Computer.Screen.WorkingArea.Top + Int(My.Computer.Screen.WorkingArea.Size.Height / 2 - Me.Height / 2)

        'Ricercal l'icona del suono
        Var_Sound = True
        ' Sound starts enabled, and the icon is set to match the flag so the first click on it
        ' switches both to muted.
        Me.Sound_picturebox.Image = My.Resources.sound_yes_24x24

    End Sub

    ''' <summary>
    ''' Returns the suited flag after enforcing that two equal ranks cannot be suited, and paints
    ''' LColor yellow for suited or silver for not suited. Callers assign the result back to
    ''' Var_Color, so the stored flag and the label colour always agree.
    ''' </summary>
    Private Function Test_Color() As Boolean

        ' Starts from the current flag so unequal ranks keep whatever the user chose; only the
        ' True case can be changed below.
        Test_Color = Var_Color

        If Var_Color = True Then
            ' Equal ranks, for example "K" and "K", turn a True flag into False, which also keeps
            ' pairs out of the suited table in Recalculate_Value.
            If Var_Col_1 = Var_Col_2 Then
                Test_Color = False
            End If
        End If

        If Test_Color = True Then
            LColor.BackColor = Color.Yellow
        Else
            LColor.BackColor = Color.Silver
        End If

    End Function

    ''' <summary>
    ''' Displays Var_Value with a percent sign and colours it by band: below 40 red, 40 to 49
    ''' salmon, 50 to 59 yellow, 60 to 69 lime green, 70 and above blue.
    ''' </summary>
    Private Sub Write_Value()

        LValue.Text = CStr(Var_Value) & " %"

        ' Each test exits as soon as it matches, so the thresholds must stay in ascending order;
        ' for example 55 fails the first two tests and stops at the yellow band.
        If Var_Value < 40 Then
            LValue.ForeColor = Color.Red
            Exit Sub
        End If

        If Var_Value < 50 Then
            LValue.ForeColor = Color.Salmon
            Exit Sub
        End If

        If Var_Value < 60 Then
            LValue.ForeColor = Color.Yellow
            Exit Sub
        End If

        If Var_Value < 70 Then
            LValue.ForeColor = Color.LimeGreen
            Exit Sub
        End If

        ' Reached only for values of 70 or more, such as 85 for two aces.
        LValue.ForeColor = Color.DodgerBlue

    End Sub

    ''' <summary>
    ''' Flips the suited flag, then lets Test_Color undo the flip when both ranks are equal, so on a
    ''' pair a click leaves LColor silver and the value unchanged.
    ''' </summary>
    Private Sub LColor_Click(sender As Object, e As EventArgs) Handles LColor.Click

        If Var_Color = True Then
            Var_Color = False
        Else
            Var_Color = True
        End If

        Var_Color = Test_Color()

        Recalculate_Value()

    End Sub

    ''' <summary>
    ''' Redraws the second row so exactly one label is yellow, then re-checks the suited flag and
    ''' recomputes the value, since the new rank may now equal Var_Col_1.
    ''' </summary>
    Private Sub Col_2_Change()

        ' Every label of the row is reset first because the previously highlighted rank is not
        ' stored anywhere; skipping this would leave two yellow labels.
        L2A.BackColor = Color.Silver
        L2K.BackColor = Color.Silver
        L2Q.BackColor = Color.Silver
        L2J.BackColor = Color.Silver
        L2T.BackColor = Color.Silver
        L29.BackColor = Color.Silver
        L28.BackColor = Color.Silver
        L27.BackColor = Color.Silver
        L26.BackColor = Color.Silver
        L25.BackColor = Color.Silver
        L24.BackColor = Color.Silver
        L23.BackColor = Color.Silver
        L22.BackColor = Color.Silver

        ' A rank with no case here leaves the whole row silver; every click handler assigns one of
        ' these thirteen values.
        Select Case Var_Col_2
            Case "A"
                L2A.BackColor = Color.Yellow
            Case "K"
                L2K.BackColor = Color.Yellow
            Case "Q"
                L2Q.BackColor = Color.Yellow
            Case "J"
                L2J.BackColor = Color.Yellow
            Case "T"
                L2T.BackColor = Color.Yellow
            Case "9"
                L29.BackColor = Color.Yellow
            Case "8"
                L28.BackColor = Color.Yellow
            Case "7"
                L27.BackColor = Color.Yellow
            Case "6"
                L26.BackColor = Color.Yellow
            Case "5"
                L25.BackColor = Color.Yellow
            Case "4"
                L24.BackColor = Color.Yellow
            Case "3"
                L23.BackColor = Color.Yellow
            Case "2"
                L22.BackColor = Color.Yellow
        End Select

        ' Must come before Recalculate_Value, otherwise a new pair would still be looked up as
        ' suited and miss every case.
        Var_Color = Test_Color()

        Recalculate_Value()

    End Sub

    ''' <summary>
    ''' Mirror of Col_2_Change for the first row: reset all thirteen labels, highlight the one for
    ''' Var_Col_1, then re-check suitedness and recompute.
    ''' </summary>
    Private Sub Col_1_Change()

        ' Reset first so only the newly chosen rank stays yellow.
        L1A.BackColor = Color.Silver
        L1K.BackColor = Color.Silver
        L1Q.BackColor = Color.Silver
        L1J.BackColor = Color.Silver
        L1T.BackColor = Color.Silver
        L19.BackColor = Color.Silver
        L18.BackColor = Color.Silver
        L17.BackColor = Color.Silver
        L16.BackColor = Color.Silver
        L15.BackColor = Color.Silver
        L14.BackColor = Color.Silver
        L13.BackColor = Color.Silver
        L12.BackColor = Color.Silver

        Select Case Var_Col_1
            Case "A"
                L1A.BackColor = Color.Yellow
            Case "K"
                L1K.BackColor = Color.Yellow
            Case "Q"
                L1Q.BackColor = Color.Yellow
            Case "J"
                L1J.BackColor = Color.Yellow
            Case "T"
                L1T.BackColor = Color.Yellow
            Case "9"
                L19.BackColor = Color.Yellow
            Case "8"
                L18.BackColor = Color.Yellow
            Case "7"
                L17.BackColor = Color.Yellow
            Case "6"
                L16.BackColor = Color.Yellow
            Case "5"
                L15.BackColor = Color.Yellow
            Case "4"
                L14.BackColor = Color.Yellow
            Case "3"
                L13.BackColor = Color.Yellow
            Case "2"
                L12.BackColor = Color.Yellow
        End Select
        ' Choosing the same rank as the second card clears the suited flag here before the lookup.
        Var_Color = Test_Color()

        Recalculate_Value()

    End Sub

    ''' <summary>
    ''' Each first-row handler stores its fixed rank character and delegates all redrawing and
    ''' recalculation to Col_1_Change.
    ''' </summary>
    Private Sub L1A_Click(sender As Object, e As EventArgs) Handles L1A.Click
        Var_Col_1 = "A"
        Col_1_Change()
    End Sub

    Private Sub L1K_Click(sender As Object, e As EventArgs) Handles L1K.Click
        Var_Col_1 = "K"
        Col_1_Change()
    End Sub

    Private Sub L1Q_Click(sender As Object, e As EventArgs) Handles L1Q.Click
        Var_Col_1 = "Q"
        Col_1_Change()
    End Sub

    Private Sub L1J_Click(sender As Object, e As EventArgs) Handles L1J.Click
        Var_Col_1 = "J"
        Col_1_Change()
    End Sub

    Private Sub L1T_Click(sender As Object, e As EventArgs) Handles L1T.Click
        Var_Col_1 = "T"
        Col_1_Change()
    End Sub

    Private Sub L19_Click(sender As Object, e As EventArgs) Handles L19.Click
        Var_Col_1 = "9"
        Col_1_Change()
    End Sub

    Private Sub L18_Click(sender As Object, e As EventArgs) Handles L18.Click
        Var_Col_1 = "8"
        Col_1_Change()
    End Sub

    Private Sub L17_Click(sender As Object, e As EventArgs) Handles L17.Click
        Var_Col_1 = "7"
        Col_1_Change()
    End Sub

    Private Sub L16_Click(sender As Object, e As EventArgs) Handles L16.Click
        Var_Col_1 = "6"
        Col_1_Change()
    End Sub

    Private Sub L15_Click(sender As Object, e As EventArgs) Handles L15.Click
        Var_Col_1 = "5"
        Col_1_Change()
    End Sub

    Private Sub L14_Click(sender As Object, e As EventArgs) Handles L14.Click
        Var_Col_1 = "4"
        Col_1_Change()
    End Sub

    Private Sub L13_Click(sender As Object, e As EventArgs) Handles L13.Click
        Var_Col_1 = "3"
        Col_1_Change()
    End Sub

    Private Sub L12_Click(sender As Object, e As EventArgs) Handles L12.Click
        Var_Col_1 = "2"
        Col_1_Change()
    End Sub

    ''' <summary>
    ''' Each second-row handler stores its fixed rank character and delegates to Col_2_Change.
    ''' </summary>
    Private Sub L2A_Click(sender As Object, e As EventArgs) Handles L2A.Click

        Var_Col_2 = "A"
        Col_2_Change()

    End Sub

    Private Sub L2K_Click(sender As Object, e As EventArgs) Handles L2K.Click

        Var_Col_2 = "K"
        Col_2_Change()

    End Sub

    Private Sub L2Q_Click(sender As Object, e As EventArgs) Handles L2Q.Click

        Var_Col_2 = "Q"
        Col_2_Change()

    End Sub

    Private Sub L2J_Click(sender As Object, e As EventArgs) Handles L2J.Click

        Var_Col_2 = "J"
        Col_2_Change()

    End Sub

    Private Sub L2T_Click(sender As Object, e As EventArgs) Handles L2T.Click

        Var_Col_2 = "T"
        Col_2_Change()

    End Sub

    Private Sub L29_Click(sender As Object, e As EventArgs) Handles L29.Click

        Var_Col_2 = "9"
        Col_2_Change()

    End Sub

    Private Sub L28_Click(sender As Object, e As EventArgs) Handles L28.Click

        Var_Col_2 = "8"
        Col_2_Change()

    End Sub

    Private Sub L27_Click(sender As Object, e As EventArgs) Handles L27.Click

        Var_Col_2 = "7"
        Col_2_Change()

    End Sub

    Private Sub L26_Click(sender As Object, e As EventArgs) Handles L26.Click

        Var_Col_2 = "6"
        Col_2_Change()

    End Sub

    Private Sub L25_Click(sender As Object, e As EventArgs) Handles L25.Click

        Var_Col_2 = "5"
        Col_2_Change()

    End Sub

    Private Sub L24_Click(sender As Object, e As EventArgs) Handles L24.Click

        Var_Col_2 = "4"
        Col_2_Change()

    End Sub

    Private Sub L23_Click(sender As Object, e As EventArgs) Handles L23.Click

        Var_Col_2 = "3"
        Col_2_Change()

    End Sub

    Private Sub L22_Click(sender As Object, e As EventArgs) Handles L22.Click

        Var_Col_2 = "2"
        Col_2_Change()

    End Sub

    ''' <summary>
    ''' Looks up the value for the current two ranks and suited flag, then displays it through
    ''' Write_Value. Called after every rank change and suit toggle, and it plays the button sound
    ''' each time.
    ''' </summary>
    Private Sub Recalculate_Value()

        Dim Var_Hand As String = ""
        Dim Var_Pos1 As Integer = 0
        Dim Var_Pos2 As Integer = 0
        ' Ranks in descending order, so a lower index means a higher rank; the lookup keys below
        ' are always written higher rank first.
        Dim Var_Cards As String = "AKQJT98765432"

        Button_Beep()

        ' Cleared before the lookup so a previous hand's value cannot carry over; it stays 0,
        ' shown as "0 %" in red, if either rank is missing from Var_Cards.
        Var_Value = 0

        ' IndexOf on a one-character rank returns its position, or -1 if it is not in the string.
        Var_Pos1 = Var_Cards.IndexOf(Var_Col_1)
        Var_Pos2 = Var_Cards.IndexOf(Var_Col_2)

        If Var_Pos1 >= 0 And Var_Pos2 >= 0 Then

            ' Orders the two ranks so the key does not depend on which row holds the higher card;
            ' for example Var_Col_1 "5" (index 8) and Var_Col_2 "K" (index 1) give "K5". For a
            ' pair both branches give the same key.
            If Var_Pos1 < Var_Pos2 Then
                Var_Hand = Var_Col_1 & Var_Col_2
            Else
                Var_Hand = Var_Col_2 & Var_Col_1
            End If

            ' The suited table holds only the 78 keys with two different ranks; pairs never reach
            ' it because Test_Color has already cleared Var_Color for them.
            If Var_Color = True Then

                ' Each row of the table runs from the higher rank down, for example "AK" through
                ' "A2", then "KQ" through "K2", ending with "32".
                Select Case Var_Hand

                    Case "AK"
                        Var_Value = 68
                    Case "AQ"
                        Var_Value = 67
                    Case "AJ"
                        Var_Value = 66
                    Case "AT"
                        Var_Value = 66
                    Case "A9"
                        Var_Value = 64
                    Case "A8"
                        Var_Value = 63
                    Case "A7"
                        Var_Value = 63
                    Case "A6"
                        Var_Value = 62
                    Case "A5"
                        Var_Value = 62
                    Case "A4"
                        Var_Value = 61
                    Case "A3"
                        Var_Value = 60
                    Case "A2"
                        Var_Value = 59
                    Case "KQ"
                        Var_Value = 64
                    Case "KJ"
                        Var_Value = 64
                    Case "KT"
                        Var_Value = 63
                    Case "K9"
                        Var_Value = 61
                    Case "K8"
                        Var_Value = 60
                    Case "K7"
                        Var_Value = 59
                    Case "K6"
                        Var_Value = 58
                    Case "K5"
                        Var_Value = 58
                    Case "K4"
                        Var_Value = 57
                    Case "K3"
                        Var_Value = 56
                    Case "K2"
                        Var_Value = 55
                    Case "QJ"
                        Var_Value = 61
                    Case "QT"
                        Var_Value = 61
                    Case "Q9"
                        Var_Value = 59
                    Case "Q8"
                        Var_Value = 58
                    Case "Q7"
                        Var_Value = 56
                    Case "Q6"
                        Var_Value = 55
                    Case "Q5"
                        Var_Value = 55
                    Case "Q4"
                        Var_Value = 54
                    Case "Q3"
                        Var_Value = 53
                    Case "Q2"
                        Var_Value = 52
                    Case "JT"
                        Var_Value = 59
                    Case "J9"
                        Var_Value = 57
                    Case "J8"
                        Var_Value = 56
                    Case "J7"
                        Var_Value = 54
                    Case "J6"
                        Var_Value = 53
                    Case "J5"
                        Var_Value = 52
                    Case "J4"
                        Var_Value = 51
                    Case "J3"
                        Var_Value = 50
                    Case "J2"
                        Var_Value = 50
                    Case "T9"
                        Var_Value = 56
                    Case "T8"
                        Var_Value = 54
                    Case "T7"
                        Var_Value = 53
                    Case "T6"
                        Var_Value = 51
                    Case "T5"
                        Var_Value = 49
                    Case "T4"
                        Var_Value = 49
                    Case "T3"
                        Var_Value = 48
                    Case "T2"
                        Var_Value = 47
                    Case "98"
                        Var_Value = 53
                    Case "97"
                        Var_Value = 51
                    Case "96"
                        Var_Value = 50
                    Case "95"
                        Var_Value = 48
                    Case "94"
                        Var_Value = 46
                    Case "93"
                        Var_Value = 46
                    Case "92"
                        Var_Value = 45
                    Case "87"
                        Var_Value = 50
                    Case "86"
                        Var_Value = 49
                    Case "85"
                        Var_Value = 47
                    Case "84"
                        Var_Value = 45
                    Case "83"
                        Var_Value = 43
                    Case "82"
                        Var_Value = 43
                    Case "76"
                        Var_Value = 48
                    Case "75"
                        Var_Value = 46
                    Case "74"
                        Var_Value = 45
                    Case "73"
                        Var_Value = 43
                    Case "72"
                        Var_Value = 41
                    Case "65"
                        Var_Value = 46
                    Case "64"
                        Var_Value = 44
                    Case "63"
                        Var_Value = 42
                    Case "62"
                        Var_Value = 40
                    Case "54"
                        Var_Value = 44
                    Case "53"
                        Var_Value = 43
                    Case "52"
                        Var_Value = 41
                    Case "43"
                        Var_Value = 42
                    Case "42"
                        Var_Value = 40
                    Case "32"
                        Var_Value = 39

                End Select

            Else

                ' The offsuit table holds every key: the 13 pairs from "AA" to "22" plus the same
                ' 78 mixed keys, each mixed key a couple of points lower than its suited entry,
                ' for example "AK" 66 here against 68 suited.
                Select Case Var_Hand

                    Case "AA"
                        Var_Value = 85
                    Case "AK"
                        Var_Value = 66
                    Case "AQ"
                        Var_Value = 65
                    Case "AJ"
                        Var_Value = 65
                    Case "AT"
                        Var_Value = 64
                    Case "A9"
                        Var_Value = 62
                    Case "A8"
                        Var_Value = 61
                    Case "A7"
                        Var_Value = 60
                    Case "A6"
                        Var_Value = 59
                    Case "A5"
                        Var_Value = 60
                    Case "A4"
                        Var_Value = 59
                    Case "A3"
                        Var_Value = 58
                    Case "A2"
                        Var_Value = 57
                    Case "KK"
                        Var_Value = 83
                    Case "KQ"
                        Var_Value = 62
                    Case "KJ"
                        Var_Value = 62
                    Case "KT"
                        Var_Value = 61
                    Case "K9"
                        Var_Value = 59
                    Case "K8"
                        Var_Value = 58
                    Case "K7"
                        Var_Value = 57
                    Case "K6"
                        Var_Value = 56
                    Case "K5"
                        Var_Value = 55
                    Case "K4"
                        Var_Value = 54
                    Case "K3"
                        Var_Value = 54
                    Case "K2"
                        Var_Value = 53
                    Case "QQ"
                        Var_Value = 80
                    Case "QJ"
                        Var_Value = 59
                    Case "QT"
                        Var_Value = 59
                    Case "Q9"
                        Var_Value = 57
                    Case "Q8"
                        Var_Value = 55
                    Case "Q7"
                        Var_Value = 54
                    Case "Q6"
                        Var_Value = 53
                    Case "Q5"
                        Var_Value = 52
                    Case "Q4"
                        Var_Value = 51
                    Case "Q3"
                        Var_Value = 50
                    Case "Q2"
                        Var_Value = 49
                    Case "JJ"
                        Var_Value = 78
                    Case "JT"
                        Var_Value = 57
                    Case "J9"
                        Var_Value = 55
                    Case "J8"
                        Var_Value = 53
                    Case "J7"
                        Var_Value = 52
                    Case "J6"
                        Var_Value = 50
                    Case "J5"
                        Var_Value = 49
                    Case "J4"
                        Var_Value = 48
                    Case "J3"
                        Var_Value = 48
                    Case "J2"
                        Var_Value = 47
                    Case "TT"
                        Var_Value = 75
                    Case "T9"
                        Var_Value = 53
                    Case "T8"
                        Var_Value = 52
                    Case "T7"
                        Var_Value = 50
                    Case "T6"
                        Var_Value = 48
                    Case "T5"
                        Var_Value = 47
                    Case "T4"
                        Var_Value = 46
                    Case "T3"
                        Var_Value = 45
                    Case "T2"
                        Var_Value = 44
                    Case "99"
                        Var_Value = 72
                    Case "98"
                        Var_Value = 50
                    Case "97"
                        Var_Value = 48
                    Case "96"
                        Var_Value = 47
                    Case "95"
                        Var_Value = 45
                    Case "94"
                        Var_Value = 43
                    Case "93"
                        Var_Value = 43
                    Case "92"
                        Var_Value = 42
                    Case "88"
                        Var_Value = 69
                    Case "87"
                        Var_Value = 47
                    Case "86"
                        Var_Value = 46
                    Case "85"
                        Var_Value = 44
                    Case "84"
                        Var_Value = 42
                    Case "83"
                        Var_Value = 40
                    Case "82"
                        Var_Value = 40
                    Case "77"
                        Var_Value = 67
                    Case "76"
                        Var_Value = 45
                    Case "75"
                        Var_Value = 43
                    Case "74"
                        Var_Value = 41
                    Case "73"
                        Var_Value = 39
                    Case "72"
                        Var_Value = 37
                    Case "66"
                        Var_Value = 64
                    Case "65"
                        Var_Value = 43
                    Case "64"
                        Var_Value = 41
                    Case "63"
                        Var_Value = 39
                    Case "62"
                        Var_Value = 37
                    Case "55"
                        Var_Value = 61
                    Case "54"
                        Var_Value = 41
                    Case "53"
                        Var_Value = 39
                    Case "52"
                        Var_Value = 37
                    Case "44"
                        Var_Value = 58
                    Case "43"
                        Var_Value = 38
                    Case "42"
                        Var_Value = 36
                    Case "33"
                        Var_Value = 55
                    Case "32"
                        Var_Value = 35
                    Case "22"
                        Var_Value = 51

                End Select

            End If

        End If

        ' Runs on every path, including the no-match case, so the label always reflects the value
        ' just computed.
        Write_Value()

    End Sub

    ''' <summary>
    ''' The sound is started in background mode, so the call returns at once and the window closes
    ''' without waiting for playback.
    ''' </summary>
    Private Sub Close_picturebox_Click(sender As Object, e As EventArgs) Handles Close_picturebox.Click
        Button_Beep()
        Me.Close()
    End Sub

    Private Sub Minimize_picturebox_Click(sender As Object, e As EventArgs) Handles Minimize_picturebox.Click
        Button_Beep()
        Me.WindowState = FormWindowState.Minimized
    End Sub

    ''' <summary>
    ''' Records the screen position of the pointer as the drag origin; MousePosition is in screen
    ''' coordinates, so moving the form does not distort the deltas.
    ''' </summary>
    Private Sub Move_picturebox_MouseDown(sender As Object, e As EventArgs) Handles Move_picturebox.MouseDown

        Var_Form_Moving = True
        Var_Form_Moving_X = MousePosition.X
        Var_Form_Moving_Y = MousePosition.Y

    End Sub

    Private Sub Move_picturebox_MouseUp(sender As Object, e As EventArgs) Handles Move_picturebox.MouseUp

        Var_Form_Moving = False

    End Sub

    ''' <summary>
    ''' Moves the form by the pointer's movement since the last step, for example an origin of (500,
    ''' 300) and a new pointer at (510, 295) moves the form by +10 and -5.
    ''' </summary>
    Private Sub Move_picturebox_MouseMove(sender As Object, e As EventArgs) Handles Move_picturebox.MouseMove

        If Var_Form_Moving Then

            ' The delta is added to the current location rather than set absolutely, so the form
            ' keeps its offset from the pointer throughout the drag.
            Me.Location = New Point(Me.Location.X + (MousePosition.X - Var_Form_Moving_X), Me.Location.Y + (MousePosition.Y - Var_Form_Moving_Y))
            ' Resets the origin after each step; without this each step would re-add the whole
            ' movement since MouseDown and the form would accelerate away from the pointer.
            Var_Form_Moving_X = MousePosition.X
            Var_Form_Moving_Y = MousePosition.Y
            Var_Form_Screen_X = Me.Location.X
            Var_Form_Screen_Y = Me.Location.Y

        End If

    End Sub

    ''' <summary>
    ''' Toggles the mute flag and its icon together so they never disagree.
    ''' </summary>
    Private Sub Sound_picturebox_Click(sender As Object, e As EventArgs) Handles Sound_picturebox.Click

        If Var_Sound = True Then
            Var_Sound = False
            Me.Sound_picturebox.Image = My.Resources.sound_no_24x24
        Else
            Var_Sound = True
            Me.Sound_picturebox.Image = My.Resources.sound_yes_24x24
        End If

        ' Called after the toggle, so the sound plays only when sound is switched back on and not
        ' when it is muted.
        Button_Beep()

    End Sub

    ''' <summary>
    ''' Plays the click sound only when Var_Sound is True; every button action and every
    ''' recalculation goes through here.
    ''' </summary>
    Private Sub Button_Beep()

        If Var_Sound = True Then
            ' Any exception from loading or playing the sound resource is caught and ignored, so a
            ' failed playback never interrupts the action that asked for it.
            Try
                My.Computer.Audio.Play(My.Resources.button_sound_1, AudioPlayMode.Background)
            Catch ex As Exception
                'Non carica l'audio
            End Try
        End If

    End Sub

End Class
