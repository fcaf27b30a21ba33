Imports System.Data.SqlClient
Imports System.Math
Imports System.io
Imports SytaVan.CLN__STD
Imports DevExpress.XtraEditors.Controls
Imports SytaVan.CLE__INSG

Partial Public Class FRM__INSG
    Inherits FRM__CHIL

#Region " Metodi "

    ''' <summary>
    ''' Relabels every section checkbox from the string returned by GetModuliAcq. A box gets the "
    ''' *" suffix only when it is ticked and its character in that string is "N". Each character
    ''' position drives exactly one checkbox, so the order of the Case blocks below must match the
    ''' order of characters in that string. The label shows the Checked state at the moment of the
    ''' call and nothing here reacts to later ticks, so the method has to run again after a checkbox
    ''' changes.
    ''' </summary>
    Public Overridable Sub ColoraCheckBox()

        ' Assigned on both branches of every pass before any Case reads it, so its initial False
        ' never reaches a checkbox decision.
        Dim non_acquistato As Boolean
        ' Serves as both the loop counter and the Select Case key, so the number in each Case
        ' below is a zero-based position in the string.
        Dim i As Integer
        ' Starts empty and is read only after GetModuliAcq has been called with it, so its length
        ' at that moment decides how many positions the loop visits.
        Dim stringa_moduli As String = ""
        ' Overwritten on every pass before any Case uses it, so a caption is never built from the
        ' description of a different position.
        Dim descrizione_mod As String
        ' Set once before the loop and never changed inside it, so every ticked "N" box gets the
        ' same two-character suffix.
        Dim colore_stringa As String

        ' The bInLoad check, the string read and the whole loop sit inside this Try, so an
        ' exception at any stage goes to GestError instead of leaving the method unhandled.
        Try
            ' While bInLoad is True the method returns before reading the string or touching any
            ' label, so every checkbox keeps whatever Text it had. A call made after the flag is
            ' cleared is what brings the labels up to date.
            If bInLoad Then Exit Sub

            ' The marker is plain text, a space followed by an asterisk, appended to the section
            ' description. It changes the caption, not any colour property.
            colore_stringa = " *"

            ' The string is read only after this call. If it comes back empty or as Nothing, Len
            ' returns 0, the loop below runs zero times and no caption is changed. Asterisks set
            ' by an earlier call then stay on screen.
            oCleInsg.GetModuliAcq(stringa_moduli)

            ' i is zero-based for the Select Case, while Mid and OttieniDesModuloAcq take
            ' one-based positions, hence the i + 1 in both places. The upper bound is computed
            ' once when the loop starts. A string of 180 characters covers every checkbox, and a
            ' shorter one leaves the checkboxes past its end untouched. For example, a
            ' 60-character string updates only the four 15-box groups.
            For i = 0 To Microsoft.VisualBasic.Len(stringa_moduli) - 1

                ' Only "N" sets the flag, and UCase makes a lower-case "n" count too. Any other
                ' character, including a space, "S" or a digit, clears it. The flag is assigned on
                ' both branches on every pass, so the value from the previous position can never
                ' carry over to the next checkbox.
                If UCase(Mid(stringa_moduli, i + 1, 1)) = "N" Then
                    ' A True here adds the marker only when the matching box is also ticked, and
                    ' it never ticks or unticks a box.
                    non_acquistato = True
                Else
                    ' Inside the loop bounds Mid always returns exactly one character, because i +
                    ' 1 never goes past Len, so this branch always means a real character other
                    ' than "N".
                    non_acquistato = False
                End If

                ' The description is requested with the same one-based position as the character
                ' just examined, so the caption and the flag always describe the same section. It
                ' is fetched for every position, including any past 180 that no Case handles.
                descrizione_mod = oCleInsg.OttieniDesModuloAcq(i + 1)

                ' Position-to-checkbox mapping, with zero-based i. 0–14 go to ckTb_mod_1..15,
                ' 15–29 to ckTb_mod2_1..15, 30–44 to ckTb_mod3_1..15 and 45–59 to ckTb_mod4_1..15.
                ' 60–89 go to ckTb_modsup_1..30, 90–119 to ckTb_modsupext_1..30, 120–149 to
                ' ckTb_modptn_1..30 and 150–179 to ckTb_modptnext_1..30. Within a group the suffix
                ' number is i minus the group start plus one; for example, character 47 gives i =
                ' 46, which is ckTb_mod4_2. There is no Case Else, so an i of 180 or more matches
                ' nothing and is skipped without error.
                Select Case i

                    ' If GetModuliAcq returns a single character, this is the only Case that runs
                    ' and every other checkbox keeps the caption it already had.
                    Case 0

                        ' The caption is rebuilt from the fresh description on every call rather
                        ' than appended to the current Text. So repeated calls never stack
                        ' asterisks, and an untick or a non-"N" character removes the marker. Both
                        ' operands are Boolean, so And here is a plain logical AND: the asterisk
                        ' needs both the tick and the flag.
                        If Me.ckTb_mod_1.Checked And non_acquistato Then
                            ' The caption is always two characters longer than the description,
                            ' for example 12 characters for a 10-character description, and those
                            ' two are the space and the asterisk.
                            Me.ckTb_mod_1.Text = descrizione_mod & colore_stringa
                        Else
                            ' This branch runs both when the box is unticked and when the
                            ' character is not "N". Either way the caption becomes the bare
                            ' description, which also clears a marker set by an earlier call.
                            Me.ckTb_mod_1.Text = descrizione_mod
                        End If

                    ' Character 2 drives ckTb_mod_2. With a 2-character string the loop ends right
                    ' after this Case.
                    Case 1

                        ' Checked is only read here and never set, so the method changes captions
                        ' while every tick stays as the user left it.
                        If Me.ckTb_mod_2.Checked And non_acquistato Then
                            Me.ckTb_mod_2.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_mod_2.Text = descrizione_mod
                        End If

                    ' Character 3 drives ckTb_mod_3.
                    Case 2

                        If Me.ckTb_mod_3.Checked And non_acquistato Then
                            Me.ckTb_mod_3.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_mod_3.Text = descrizione_mod
                        End If

                    ' Character 4 drives ckTb_mod_4.
                    Case 3

                        If Me.ckTb_mod_4.Checked And non_acquistato Then
                            Me.ckTb_mod_4.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_mod_4.Text = descrizione_mod
                        End If

                    ' Character 5 drives ckTb_mod_5. A string that starts "SSSSN" can mark only
                    ' this box among the first five, and only if it is ticked.
                    Case 4

                        If Me.ckTb_mod_5.Checked And non_acquistato Then
                            Me.ckTb_mod_5.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_mod_5.Text = descrizione_mod
                        End If

                    ' Character 6 drives ckTb_mod_6.
                    Case 5

                        If Me.ckTb_mod_6.Checked And non_acquistato Then
                            Me.ckTb_mod_6.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_mod_6.Text = descrizione_mod
                        End If

                    ' Character 7 drives ckTb_mod_7.
                    Case 6

                        If Me.ckTb_mod_7.Checked And non_acquistato Then
                            Me.ckTb_mod_7.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_mod_7.Text = descrizione_mod
                        End If

                    ' Character 8 drives ckTb_mod_8.
                    Case 7

                        If Me.ckTb_mod_8.Checked And non_acquistato Then
                            Me.ckTb_mod_8.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_mod_8.Text = descrizione_mod
                        End If

                    ' Character 9 drives ckTb_mod_9.
                    Case 8

                        If Me.ckTb_mod_9.Checked And non_acquistato Then
                            Me.ckTb_mod_9.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_mod_9.Text = descrizione_mod
                        End If

                    ' At i = 9 the checkbox suffix reaches two digits, so ckTb_mod_10 reads
                    ' character 10.
                    Case 9

                        If Me.ckTb_mod_10.Checked And non_acquistato Then
                            Me.ckTb_mod_10.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_mod_10.Text = descrizione_mod
                        End If

                    ' Character 11 drives ckTb_mod_11.
                    Case 10

                        If Me.ckTb_mod_11.Checked And non_acquistato Then
                            Me.ckTb_mod_11.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_mod_11.Text = descrizione_mod
                        End If

                    ' Character 12 drives ckTb_mod_12.
                    Case 11

                        If Me.ckTb_mod_12.Checked And non_acquistato Then
                            Me.ckTb_mod_12.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_mod_12.Text = descrizione_mod
                        End If

                    ' Character 13 drives ckTb_mod_13.
                    Case 12

                        If Me.ckTb_mod_13.Checked And non_acquistato Then
                            Me.ckTb_mod_13.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_mod_13.Text = descrizione_mod
                        End If

                    ' Character 14 drives ckTb_mod_14.
                    Case 13

                        If Me.ckTb_mod_14.Checked And non_acquistato Then
                            Me.ckTb_mod_14.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_mod_14.Text = descrizione_mod
                        End If

                    ' Character 15 drives ckTb_mod_15. With a 15-character string the loop ends
                    ' here, and ckTb_mod2 and every later group keep their previous captions.
                    Case 14

                        ' This is the last of the first 15 positions; i = 15 moves on to the
                        ' ckTb_mod2 group.
                        If Me.ckTb_mod_15.Checked And non_acquistato Then
                            Me.ckTb_mod_15.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_mod_15.Text = descrizione_mod
                        End If


                        '*********************************************************************************************
                        '				            MODULO 2
                        '*********************************************************************************************

                    Case 15

                        ' The second 15-box group starts at i = 15, which is character 16.
                        ' ckTb_mod2_n is driven by character 15 + n, so ckTb_mod2_15 reads
                        ' character 30.
                        If Me.ckTb_mod2_1.Checked And non_acquistato Then
                            ' ckTb_mod2_1 is the 16th checkbox overall, so a ticked box gets the
                            ' asterisk only when character 16 is "N" or "n".
                            Me.ckTb_mod2_1.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_mod2_1.Text = descrizione_mod
                        End If

                    ' Character 17 drives ckTb_mod2_2.
                    Case 16

                        If Me.ckTb_mod2_2.Checked And non_acquistato Then
                            Me.ckTb_mod2_2.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_mod2_2.Text = descrizione_mod
                        End If

                    ' Character 18 drives ckTb_mod2_3.
                    Case 17

                        If Me.ckTb_mod2_3.Checked And non_acquistato Then
                            Me.ckTb_mod2_3.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_mod2_3.Text = descrizione_mod
                        End If

                    ' Character 19 drives ckTb_mod2_4.
                    Case 18

                        If Me.ckTb_mod2_4.Checked And non_acquistato Then
                            Me.ckTb_mod2_4.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_mod2_4.Text = descrizione_mod
                        End If

                    ' Character 20 drives ckTb_mod2_5.
                    Case 19

                        If Me.ckTb_mod2_5.Checked And non_acquistato Then
                            Me.ckTb_mod2_5.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_mod2_5.Text = descrizione_mod
                        End If

                    ' Character 21 drives ckTb_mod2_6.
                    Case 20

                        If Me.ckTb_mod2_6.Checked And non_acquistato Then
                            Me.ckTb_mod2_6.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_mod2_6.Text = descrizione_mod
                        End If

                    ' Character 22 drives ckTb_mod2_7.
                    Case 21

                        If Me.ckTb_mod2_7.Checked And non_acquistato Then
                            Me.ckTb_mod2_7.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_mod2_7.Text = descrizione_mod
                        End If

                    ' Character 23 drives ckTb_mod2_8.
                    Case 22

                        If Me.ckTb_mod2_8.Checked And non_acquistato Then
                            Me.ckTb_mod2_8.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_mod2_8.Text = descrizione_mod
                        End If

                    ' Character 24 drives ckTb_mod2_9.
                    Case 23

                        If Me.ckTb_mod2_9.Checked And non_acquistato Then
                            Me.ckTb_mod2_9.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_mod2_9.Text = descrizione_mod
                        End If

                    ' Character 25 drives ckTb_mod2_10, and 15 + 10 = 25 matches the group
                    ' formula.
                    Case 24

                        If Me.ckTb_mod2_10.Checked And non_acquistato Then
                            Me.ckTb_mod2_10.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_mod2_10.Text = descrizione_mod
                        End If

                    ' Character 26 drives ckTb_mod2_11.
                    Case 25

                        If Me.ckTb_mod2_11.Checked And non_acquistato Then
                            Me.ckTb_mod2_11.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_mod2_11.Text = descrizione_mod
                        End If

                    ' Character 27 drives ckTb_mod2_12.
                    Case 26

                        If Me.ckTb_mod2_12.Checked And non_acquistato Then
                            Me.ckTb_mod2_12.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_mod2_12.Text = descrizione_mod
                        End If

                    ' Character 28 drives ckTb_mod2_13.
                    Case 27

                        If Me.ckTb_mod2_13.Checked And non_acquistato Then
                            Me.ckTb_mod2_13.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_mod2_13.Text = descrizione_mod
                        End If

                    ' Character 29 drives ckTb_mod2_14.
                    Case 28

                        If Me.ckTb_mod2_14.Checked And non_acquistato Then
                            Me.ckTb_mod2_14.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_mod2_14.Text = descrizione_mod
                        End If

                    ' Character 30 drives ckTb_mod2_15. With a 30-character string the loop ends
                    ' after this Case, once two 15-box groups have been relabelled.
                    Case 29

                        If Me.ckTb_mod2_15.Checked And non_acquistato Then
                            Me.ckTb_mod2_15.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_mod2_15.Text = descrizione_mod
                        End If

                        '*********************************************************************************************
                        '				            MODULO 3
                        '*********************************************************************************************

                    Case 30

                        ' In the third group, ckTb_mod3_n reads character 30 + n, from 31 to 45.
                        If Me.ckTb_mod3_1.Checked And non_acquistato Then
                            ' ckTb_mod3_1 is driven by character 31, and OttieniDesModuloAcq(31)
                            ' supplies its caption.
                            Me.ckTb_mod3_1.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_mod3_1.Text = descrizione_mod
                        End If

                    ' Character 32 drives ckTb_mod3_2.
                    Case 31

                        If Me.ckTb_mod3_2.Checked And non_acquistato Then
                            Me.ckTb_mod3_2.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_mod3_2.Text = descrizione_mod
                        End If

                    ' Character 33 drives ckTb_mod3_3.
                    Case 32

                        If Me.ckTb_mod3_3.Checked And non_acquistato Then
                            Me.ckTb_mod3_3.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_mod3_3.Text = descrizione_mod
                        End If

                    ' Character 34 drives ckTb_mod3_4.
                    Case 33

                        If Me.ckTb_mod3_4.Checked And non_acquistato Then
                            Me.ckTb_mod3_4.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_mod3_4.Text = descrizione_mod
                        End If

                    ' Character 35 drives ckTb_mod3_5.
                    Case 34

                        If Me.ckTb_mod3_5.Checked And non_acquistato Then
                            Me.ckTb_mod3_5.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_mod3_5.Text = descrizione_mod
                        End If

                    ' Character 36 drives ckTb_mod3_6.
                    Case 35

                        If Me.ckTb_mod3_6.Checked And non_acquistato Then
                            Me.ckTb_mod3_6.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_mod3_6.Text = descrizione_mod
                        End If

                    ' Character 37 drives ckTb_mod3_7.
                    Case 36

                        If Me.ckTb_mod3_7.Checked And non_acquistato Then
                            Me.ckTb_mod3_7.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_mod3_7.Text = descrizione_mod
                        End If

                    ' Character 38 drives ckTb_mod3_8.
                    Case 37

                        If Me.ckTb_mod3_8.Checked And non_acquistato Then
                            Me.ckTb_mod3_8.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_mod3_8.Text = descrizione_mod
                        End If

                    ' Character 39 drives ckTb_mod3_9.
                    Case 38

                        If Me.ckTb_mod3_9.Checked And non_acquistato Then
                            Me.ckTb_mod3_9.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_mod3_9.Text = descrizione_mod
                        End If

                    ' Character 40 drives ckTb_mod3_10, since 30 + 10 = 40.
                    Case 39

                        If Me.ckTb_mod3_10.Checked And non_acquistato Then
                            Me.ckTb_mod3_10.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_mod3_10.Text = descrizione_mod
                        End If

                    ' Character 41 drives ckTb_mod3_11.
                    Case 40

                        If Me.ckTb_mod3_11.Checked And non_acquistato Then
                            Me.ckTb_mod3_11.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_mod3_11.Text = descrizione_mod
                        End If

                    ' Character 42 drives ckTb_mod3_12.
                    Case 41

                        If Me.ckTb_mod3_12.Checked And non_acquistato Then
                            Me.ckTb_mod3_12.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_mod3_12.Text = descrizione_mod
                        End If

                    ' Character 43 drives ckTb_mod3_13.
                    Case 42

                        If Me.ckTb_mod3_13.Checked And non_acquistato Then
                            Me.ckTb_mod3_13.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_mod3_13.Text = descrizione_mod
                        End If

                    ' Character 44 drives ckTb_mod3_14.
                    Case 43

                        If Me.ckTb_mod3_14.Checked And non_acquistato Then
                            Me.ckTb_mod3_14.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_mod3_14.Text = descrizione_mod
                        End If

                    ' Character 45 drives ckTb_mod3_15. With a 45-character string the loop ends
                    ' here, and the fourth group and every 30-box group keep their old captions.
                    Case 44

                        If Me.ckTb_mod3_15.Checked And non_acquistato Then
                            Me.ckTb_mod3_15.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_mod3_15.Text = descrizione_mod
                        End If

                        '*********************************************************************************************
                        '				            MODULO 4
                        '*********************************************************************************************

                    Case 45

                        ' In the fourth group, ckTb_mod4_n reads character 45 + n, from 46 to 60.
                        ' This is the last 15-box group; from i = 60 onward each group has 30
                        ' boxes.
                        If Me.ckTb_mod4_1.Checked And non_acquistato Then
                            ' ckTb_mod4_1 reads character 46 and is the 46th checkbox in the whole
                            ' mapping.
                            Me.ckTb_mod4_1.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_mod4_1.Text = descrizione_mod
                        End If

                    ' OttieniDesModuloAcq(47) supplies this caption, the same position whose
                    ' character set the flag just before.
                    Case 46

                        If Me.ckTb_mod4_2.Checked And non_acquistato Then
                            Me.ckTb_mod4_2.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_mod4_2.Text = descrizione_mod
                        End If

                    ' Character 48 drives ckTb_mod4_3.
                    Case 47

                        If Me.ckTb_mod4_3.Checked And non_acquistato Then
                            Me.ckTb_mod4_3.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_mod4_3.Text = descrizione_mod
                        End If

                    ' Character 49 drives ckTb_mod4_4.
                    Case 48

                        If Me.ckTb_mod4_4.Checked And non_acquistato Then
                            Me.ckTb_mod4_4.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_mod4_4.Text = descrizione_mod
                        End If

                    ' Character 50 drives ckTb_mod4_5.
                    Case 49

                        If Me.ckTb_mod4_5.Checked And non_acquistato Then
                            Me.ckTb_mod4_5.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_mod4_5.Text = descrizione_mod
                        End If

                    ' Character 51 drives ckTb_mod4_6.
                    Case 50

                        If Me.ckTb_mod4_6.Checked And non_acquistato Then
                            Me.ckTb_mod4_6.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_mod4_6.Text = descrizione_mod
                        End If

                    ' Character 52 drives ckTb_mod4_7.
                    Case 51

                        If Me.ckTb_mod4_7.Checked And non_acquistato Then
                            Me.ckTb_mod4_7.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_mod4_7.Text = descrizione_mod
                        End If

                    ' Character 53 drives ckTb_mod4_8.
                    Case 52

                        If Me.ckTb_mod4_8.Checked And non_acquistato Then
                            Me.ckTb_mod4_8.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_mod4_8.Text = descrizione_mod
                        End If

                    ' Character 54 drives ckTb_mod4_9.
                    Case 53

                        If Me.ckTb_mod4_9.Checked And non_acquistato Then
                            Me.ckTb_mod4_9.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_mod4_9.Text = descrizione_mod
                        End If

                    ' Character 55 drives ckTb_mod4_10, since 45 + 10 = 55.
                    Case 54

                        If Me.ckTb_mod4_10.Checked And non_acquistato Then
                            Me.ckTb_mod4_10.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_mod4_10.Text = descrizione_mod
                        End If

                    ' Character 56 drives ckTb_mod4_11.
                    Case 55

                        If Me.ckTb_mod4_11.Checked And non_acquistato Then
                            Me.ckTb_mod4_11.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_mod4_11.Text = descrizione_mod
                        End If

                    ' Character 57 drives ckTb_mod4_12.
                    Case 56

                        If Me.ckTb_mod4_12.Checked And non_acquistato Then
                            Me.ckTb_mod4_12.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_mod4_12.Text = descrizione_mod
                        End If

                    ' Character 58 drives ckTb_mod4_13.
                    Case 57

                        If Me.ckTb_mod4_13.Checked And non_acquistato Then
                            Me.ckTb_mod4_13.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_mod4_13.Text = descrizione_mod
                        End If

                    ' Character 59 drives ckTb_mod4_14.
                    Case 58

                        If Me.ckTb_mod4_14.Checked And non_acquistato Then
                            Me.ckTb_mod4_14.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_mod4_14.Text = descrizione_mod
                        End If

                    ' Character 60 drives ckTb_mod4_15, the 60th checkbox overall, because four
                    ' groups of 15 use positions 0 to 59.
                    Case 59

                        If Me.ckTb_mod4_15.Checked And non_acquistato Then
                            Me.ckTb_mod4_15.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_mod4_15.Text = descrizione_mod
                        End If

                        '*********************************************************************************************
                        '				        MODULO SUPPLEMENTARE
                        '*********************************************************************************************

                    Case 60

                        ' In the first 30-box group, ckTb_modsup_n reads character 60 + n, so
                        ' ckTb_modsup_30 reads character 90.
                        If Me.ckTb_modsup_1.Checked And non_acquistato Then
                            ' ckTb_modsup_1 reads character 61, the first position whose group has
                            ' 30 boxes instead of 15.
                            Me.ckTb_modsup_1.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modsup_1.Text = descrizione_mod
                        End If

                    ' Character 62 drives ckTb_modsup_2.
                    Case 61

                        If Me.ckTb_modsup_2.Checked And non_acquistato Then
                            Me.ckTb_modsup_2.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modsup_2.Text = descrizione_mod
                        End If

                    ' Character 63 drives ckTb_modsup_3.
                    Case 62

                        If Me.ckTb_modsup_3.Checked And non_acquistato Then
                            Me.ckTb_modsup_3.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modsup_3.Text = descrizione_mod
                        End If

                    ' Character 64 drives ckTb_modsup_4.
                    Case 63

                        If Me.ckTb_modsup_4.Checked And non_acquistato Then
                            Me.ckTb_modsup_4.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modsup_4.Text = descrizione_mod
                        End If

                    ' Character 65 drives ckTb_modsup_5.
                    Case 64

                        If Me.ckTb_modsup_5.Checked And non_acquistato Then
                            Me.ckTb_modsup_5.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modsup_5.Text = descrizione_mod
                        End If

                    ' Character 66 drives ckTb_modsup_6.
                    Case 65

                        If Me.ckTb_modsup_6.Checked And non_acquistato Then
                            Me.ckTb_modsup_6.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modsup_6.Text = descrizione_mod
                        End If

                    ' Character 67 drives ckTb_modsup_7.
                    Case 66

                        If Me.ckTb_modsup_7.Checked And non_acquistato Then
                            Me.ckTb_modsup_7.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modsup_7.Text = descrizione_mod
                        End If

                    ' Character 68 drives ckTb_modsup_8.
                    Case 67

                        If Me.ckTb_modsup_8.Checked And non_acquistato Then
                            Me.ckTb_modsup_8.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modsup_8.Text = descrizione_mod
                        End If

                    ' Character 69 drives ckTb_modsup_9.
                    Case 68

                        If Me.ckTb_modsup_9.Checked And non_acquistato Then
                            Me.ckTb_modsup_9.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modsup_9.Text = descrizione_mod
                        End If

                    ' Character 70 drives ckTb_modsup_10, since 60 + 10 = 70.
                    Case 69

                        If Me.ckTb_modsup_10.Checked And non_acquistato Then
                            Me.ckTb_modsup_10.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modsup_10.Text = descrizione_mod
                        End If

                    ' Character 71 drives ckTb_modsup_11.
                    Case 70

                        If Me.ckTb_modsup_11.Checked And non_acquistato Then
                            Me.ckTb_modsup_11.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modsup_11.Text = descrizione_mod
                        End If


                    ' Character 72 drives ckTb_modsup_12.
                    Case 71

                        If Me.ckTb_modsup_12.Checked And non_acquistato Then
                            Me.ckTb_modsup_12.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modsup_12.Text = descrizione_mod
                        End If


                    ' Character 73 drives ckTb_modsup_13.
                    Case 72

                        If Me.ckTb_modsup_13.Checked And non_acquistato Then
                            Me.ckTb_modsup_13.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modsup_13.Text = descrizione_mod
                        End If

                    ' Character 74 drives ckTb_modsup_14.
                    Case 73

                        If Me.ckTb_modsup_14.Checked And non_acquistato Then
                            Me.ckTb_modsup_14.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modsup_14.Text = descrizione_mod
                        End If


                    ' Character 75 drives ckTb_modsup_15, which ends the first half of this 30-box
                    ' group.
                    Case 74

                        If Me.ckTb_modsup_15.Checked And non_acquistato Then
                            Me.ckTb_modsup_15.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modsup_15.Text = descrizione_mod
                        End If

                    ' Character 76 drives ckTb_modsup_16.
                    Case 75

                        If Me.ckTb_modsup_16.Checked And non_acquistato Then
                            Me.ckTb_modsup_16.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modsup_16.Text = descrizione_mod
                        End If


                    ' Character 77 drives ckTb_modsup_17.
                    Case 76

                        If Me.ckTb_modsup_17.Checked And non_acquistato Then
                            Me.ckTb_modsup_17.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modsup_17.Text = descrizione_mod
                        End If


                    ' Character 78 drives ckTb_modsup_18.
                    Case 77

                        If Me.ckTb_modsup_18.Checked And non_acquistato Then
                            Me.ckTb_modsup_18.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modsup_18.Text = descrizione_mod
                        End If


                    ' Character 79 drives ckTb_modsup_19.
                    Case 78

                        If Me.ckTb_modsup_19.Checked And non_acquistato Then
                            Me.ckTb_modsup_19.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modsup_19.Text = descrizione_mod
                        End If


                    ' Character 80 drives ckTb_modsup_20.
                    Case 79

                        If Me.ckTb_modsup_20.Checked And non_acquistato Then
                            Me.ckTb_modsup_20.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modsup_20.Text = descrizione_mod
                        End If


                    ' Character 81 drives ckTb_modsup_21.
                    Case 80

                        If Me.ckTb_modsup_21.Checked And non_acquistato Then
                            Me.ckTb_modsup_21.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modsup_21.Text = descrizione_mod
                        End If


                    ' Character 82 drives ckTb_modsup_22.
                    Case 81

                        If Me.ckTb_modsup_22.Checked And non_acquistato Then
                            Me.ckTb_modsup_22.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modsup_22.Text = descrizione_mod
                        End If


                    ' Character 83 drives ckTb_modsup_23.
                    Case 82

                        If Me.ckTb_modsup_23.Checked And non_acquistato Then
                            Me.ckTb_modsup_23.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modsup_23.Text = descrizione_mod
                        End If


                    ' Character 84 drives ckTb_modsup_24.
                    Case 83

                        If Me.ckTb_modsup_24.Checked And non_acquistato Then
                            Me.ckTb_modsup_24.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modsup_24.Text = descrizione_mod
                        End If


                    ' Character 85 drives ckTb_modsup_25.
                    Case 84

                        If Me.ckTb_modsup_25.Checked And non_acquistato Then
                            Me.ckTb_modsup_25.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modsup_25.Text = descrizione_mod
                        End If


                    ' Character 86 drives ckTb_modsup_26.
                    Case 85

                        If Me.ckTb_modsup_26.Checked And non_acquistato Then
                            Me.ckTb_modsup_26.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modsup_26.Text = descrizione_mod
                        End If


                    ' Character 87 drives ckTb_modsup_27.
                    Case 86

                        If Me.ckTb_modsup_27.Checked And non_acquistato Then
                            Me.ckTb_modsup_27.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modsup_27.Text = descrizione_mod
                        End If


                    ' Character 88 drives ckTb_modsup_28.
                    Case 87

                        If Me.ckTb_modsup_28.Checked And non_acquistato Then
                            Me.ckTb_modsup_28.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modsup_28.Text = descrizione_mod
                        End If


                    ' Character 89 drives ckTb_modsup_29.
                    Case 88

                        If Me.ckTb_modsup_29.Checked And non_acquistato Then
                            Me.ckTb_modsup_29.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modsup_29.Text = descrizione_mod
                        End If

                    ' Character 90 drives ckTb_modsup_30. With a 90-character string the loop ends
                    ' here, and the ckTb_modsupext boxes and later groups keep their previous
                    ' captions.
                    Case 89

                        If Me.ckTb_modsup_30.Checked And non_acquistato Then
                            Me.ckTb_modsup_30.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modsup_30.Text = descrizione_mod
                        End If

                        '************************************************************************************************
                        '					E X T
                        '*************************************************************************************

                    Case 90

                        ' ckTb_modsupext_n reads character 90 + n, from 91 to 120.
                        If Me.ckTb_modsupext_1.Checked And non_acquistato Then
                            ' ckTb_modsupext_1 reads character 91 and takes its caption from
                            ' OttieniDesModuloAcq(91).
                            Me.ckTb_modsupext_1.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modsupext_1.Text = descrizione_mod
                        End If

                    ' Character 92 drives ckTb_modsupext_2.
                    Case 91

                        If Me.ckTb_modsupext_2.Checked And non_acquistato Then
                            Me.ckTb_modsupext_2.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modsupext_2.Text = descrizione_mod
                        End If

                    ' Character 93 drives ckTb_modsupext_3.
                    Case 92

                        If Me.ckTb_modsupext_3.Checked And non_acquistato Then
                            Me.ckTb_modsupext_3.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modsupext_3.Text = descrizione_mod
                        End If

                    ' Character 94 drives ckTb_modsupext_4.
                    Case 93

                        If Me.ckTb_modsupext_4.Checked And non_acquistato Then
                            Me.ckTb_modsupext_4.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modsupext_4.Text = descrizione_mod
                        End If

                    ' Character 95 drives ckTb_modsupext_5.
                    Case 94

                        If Me.ckTb_modsupext_5.Checked And non_acquistato Then
                            Me.ckTb_modsupext_5.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modsupext_5.Text = descrizione_mod
                        End If

                    ' Character 96 drives ckTb_modsupext_6.
                    Case 95

                        If Me.ckTb_modsupext_6.Checked And non_acquistato Then
                            Me.ckTb_modsupext_6.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modsupext_6.Text = descrizione_mod
                        End If

                    ' Character 97 drives ckTb_modsupext_7.
                    Case 96

                        If Me.ckTb_modsupext_7.Checked And non_acquistato Then
                            Me.ckTb_modsupext_7.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modsupext_7.Text = descrizione_mod
                        End If

                    ' Character 98 drives ckTb_modsupext_8.
                    Case 97

                        If Me.ckTb_modsupext_8.Checked And non_acquistato Then
                            Me.ckTb_modsupext_8.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modsupext_8.Text = descrizione_mod
                        End If

                    ' Character 99 drives ckTb_modsupext_9.
                    Case 98

                        If Me.ckTb_modsupext_9.Checked And non_acquistato Then
                            Me.ckTb_modsupext_9.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modsupext_9.Text = descrizione_mod
                        End If

                    ' Character 100 drives ckTb_modsupext_10, since 90 + 10 = 100.
                    Case 99

                        If Me.ckTb_modsupext_10.Checked And non_acquistato Then
                            Me.ckTb_modsupext_10.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modsupext_10.Text = descrizione_mod
                        End If

                    ' Character 101 drives ckTb_modsupext_11.
                    Case 100

                        If Me.ckTb_modsupext_11.Checked And non_acquistato Then
                            Me.ckTb_modsupext_11.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modsupext_11.Text = descrizione_mod
                        End If


                    ' Character 102 drives ckTb_modsupext_12.
                    Case 101

                        If Me.ckTb_modsupext_12.Checked And non_acquistato Then
                            Me.ckTb_modsupext_12.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modsupext_12.Text = descrizione_mod
                        End If


                    ' Character 103 drives ckTb_modsupext_13.
                    Case 102

                        If Me.ckTb_modsupext_13.Checked And non_acquistato Then
                            Me.ckTb_modsupext_13.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modsupext_13.Text = descrizione_mod
                        End If

                    ' Character 104 drives ckTb_modsupext_14.
                    Case 103

                        If Me.ckTb_modsupext_14.Checked And non_acquistato Then
                            Me.ckTb_modsupext_14.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modsupext_14.Text = descrizione_mod
                        End If


                    ' Character 105 drives ckTb_modsupext_15, which ends the first half of this
                    ' group.
                    Case 104

                        If Me.ckTb_modsupext_15.Checked And non_acquistato Then
                            Me.ckTb_modsupext_15.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modsupext_15.Text = descrizione_mod
                        End If

                    ' Character 106 drives ckTb_modsupext_16.
                    Case 105

                        If Me.ckTb_modsupext_16.Checked And non_acquistato Then
                            Me.ckTb_modsupext_16.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modsupext_16.Text = descrizione_mod
                        End If


                    ' Character 107 drives ckTb_modsupext_17.
                    Case 106

                        If Me.ckTb_modsupext_17.Checked And non_acquistato Then
                            Me.ckTb_modsupext_17.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modsupext_17.Text = descrizione_mod
                        End If


                    ' Character 108 drives ckTb_modsupext_18.
                    Case 107

                        If Me.ckTb_modsupext_18.Checked And non_acquistato Then
                            Me.ckTb_modsupext_18.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modsupext_18.Text = descrizione_mod
                        End If


                    ' Character 109 drives ckTb_modsupext_19.
                    Case 108

                        If Me.ckTb_modsupext_19.Checked And non_acquistato Then
                            Me.ckTb_modsupext_19.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modsupext_19.Text = descrizione_mod
                        End If


                    ' Character 110 drives ckTb_modsupext_20.
                    Case 109

                        If Me.ckTb_modsupext_20.Checked And non_acquistato Then
                            Me.ckTb_modsupext_20.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modsupext_20.Text = descrizione_mod
                        End If


                    ' Character 111 drives ckTb_modsupext_21.
                    Case 110

                        If Me.ckTb_modsupext_21.Checked And non_acquistato Then
                            Me.ckTb_modsupext_21.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modsupext_21.Text = descrizione_mod
                        End If


                    ' Character 112 drives ckTb_modsupext_22.
                    Case 111

                        If Me.ckTb_modsupext_22.Checked And non_acquistato Then
                            Me.ckTb_modsupext_22.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modsupext_22.Text = descrizione_mod
                        End If


                    ' Character 113 drives ckTb_modsupext_23.
                    Case 112

                        If Me.ckTb_modsupext_23.Checked And non_acquistato Then
                            Me.ckTb_modsupext_23.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modsupext_23.Text = descrizione_mod
                        End If


                    ' Character 114 drives ckTb_modsupext_24.
                    Case 113

                        If Me.ckTb_modsupext_24.Checked And non_acquistato Then
                            Me.ckTb_modsupext_24.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modsupext_24.Text = descrizione_mod
                        End If


                    ' Character 115 drives ckTb_modsupext_25.
                    Case 114

                        If Me.ckTb_modsupext_25.Checked And non_acquistato Then
                            Me.ckTb_modsupext_25.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modsupext_25.Text = descrizione_mod
                        End If


                    ' Character 116 drives ckTb_modsupext_26.
                    Case 115

                        If Me.ckTb_modsupext_26.Checked And non_acquistato Then
                            Me.ckTb_modsupext_26.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modsupext_26.Text = descrizione_mod
                        End If


                    ' Character 117 drives ckTb_modsupext_27.
                    Case 116

                        If Me.ckTb_modsupext_27.Checked And non_acquistato Then
                            Me.ckTb_modsupext_27.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modsupext_27.Text = descrizione_mod
                        End If


                    ' Character 118 drives ckTb_modsupext_28.
                    Case 117

                        If Me.ckTb_modsupext_28.Checked And non_acquistato Then
                            Me.ckTb_modsupext_28.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modsupext_28.Text = descrizione_mod
                        End If


                    ' Character 119 drives ckTb_modsupext_29.
                    Case 118

                        If Me.ckTb_modsupext_29.Checked And non_acquistato Then
                            Me.ckTb_modsupext_29.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modsupext_29.Text = descrizione_mod
                        End If

                    ' Character 120 drives ckTb_modsupext_30. With a 120-character string the loop
                    ' ends here, and both ckTb_modptn groups keep their previous captions.
                    Case 119

                        If Me.ckTb_modsupext_30.Checked And non_acquistato Then
                            Me.ckTb_modsupext_30.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modsupext_30.Text = descrizione_mod
                        End If

                        '************************************************************************************************
                        '					P T N
                        '*************************************************************************************

                    Case 120

                        ' ckTb_modptn_n reads character 120 + n, from 121 to 150.
                        If Me.ckTb_modptn_1.Checked And non_acquistato Then
                            ' ckTb_modptn_1 reads character 121 and is the 121st checkbox in the
                            ' mapping.
                            Me.ckTb_modptn_1.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modptn_1.Text = descrizione_mod
                        End If

                    ' Character 122 drives ckTb_modptn_2.
                    Case 121

                        If Me.ckTb_modptn_2.Checked And non_acquistato Then
                            Me.ckTb_modptn_2.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modptn_2.Text = descrizione_mod
                        End If

                    ' Character 123 drives ckTb_modptn_3.
                    Case 122

                        If Me.ckTb_modptn_3.Checked And non_acquistato Then
                            Me.ckTb_modptn_3.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modptn_3.Text = descrizione_mod
                        End If

                    ' Character 124 drives ckTb_modptn_4.
                    Case 123

                        If Me.ckTb_modptn_4.Checked And non_acquistato Then
                            Me.ckTb_modptn_4.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modptn_4.Text = descrizione_mod
                        End If

                    ' Character 125 drives ckTb_modptn_5.
                    Case 124

                        If Me.ckTb_modptn_5.Checked And non_acquistato Then
                            Me.ckTb_modptn_5.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modptn_5.Text = descrizione_mod
                        End If

                    ' Character 126 drives ckTb_modptn_6.
                    Case 125

                        If Me.ckTb_modptn_6.Checked And non_acquistato Then
                            Me.ckTb_modptn_6.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modptn_6.Text = descrizione_mod
                        End If

                    ' Character 127 drives ckTb_modptn_7.
                    Case 126

                        If Me.ckTb_modptn_7.Checked And non_acquistato Then
                            Me.ckTb_modptn_7.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modptn_7.Text = descrizione_mod
                        End If


                    ' Character 128 drives ckTb_modptn_8.
                    Case 127

                        If Me.ckTb_modptn_8.Checked And non_acquistato Then
                            Me.ckTb_modptn_8.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modptn_8.Text = descrizione_mod
                        End If


                    ' Character 129 drives ckTb_modptn_9.
                    Case 128

                        If Me.ckTb_modptn_9.Checked And non_acquistato Then
                            Me.ckTb_modptn_9.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modptn_9.Text = descrizione_mod
                        End If


                    ' Character 130 drives ckTb_modptn_10, since 120 + 10 = 130.
                    Case 129

                        If Me.ckTb_modptn_10.Checked And non_acquistato Then
                            Me.ckTb_modptn_10.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modptn_10.Text = descrizione_mod
                        End If


                    ' Character 131 drives ckTb_modptn_11.
                    Case 130

                        If Me.ckTb_modptn_11.Checked And non_acquistato Then
                            Me.ckTb_modptn_11.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modptn_11.Text = descrizione_mod
                        End If


                    ' Character 132 drives ckTb_modptn_12.
                    Case 131

                        If Me.ckTb_modptn_12.Checked And non_acquistato Then
                            Me.ckTb_modptn_12.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modptn_12.Text = descrizione_mod
                        End If


                    ' Character 133 drives ckTb_modptn_13.
                    Case 132

                        If Me.ckTb_modptn_13.Checked And non_acquistato Then
                            Me.ckTb_modptn_13.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modptn_13.Text = descrizione_mod
                        End If


                    ' Character 134 drives ckTb_modptn_14.
                    Case 133

                        If Me.ckTb_modptn_14.Checked And non_acquistato Then
                            Me.ckTb_modptn_14.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modptn_14.Text = descrizione_mod
                        End If


                    ' Character 135 drives ckTb_modptn_15, which ends the first half of this
                    ' group.
                    Case 134

                        If Me.ckTb_modptn_15.Checked And non_acquistato Then
                            Me.ckTb_modptn_15.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modptn_15.Text = descrizione_mod
                        End If


                    ' Character 136 drives ckTb_modptn_16.
                    Case 135

                        If Me.ckTb_modptn_16.Checked And non_acquistato Then
                            Me.ckTb_modptn_16.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modptn_16.Text = descrizione_mod
                        End If


                    ' Character 137 drives ckTb_modptn_17.
                    Case 136

                        If Me.ckTb_modptn_17.Checked And non_acquistato Then
                            Me.ckTb_modptn_17.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modptn_17.Text = descrizione_mod
                        End If


                    ' Character 138 drives ckTb_modptn_18.
                    Case 137

                        If Me.ckTb_modptn_18.Checked And non_acquistato Then
                            Me.ckTb_modptn_18.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modptn_18.Text = descrizione_mod
                        End If


                    ' Character 139 drives ckTb_modptn_19.
                    Case 138

                        If Me.ckTb_modptn_19.Checked And non_acquistato Then
                            Me.ckTb_modptn_19.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modptn_19.Text = descrizione_mod
                        End If


                    ' Character 140 drives ckTb_modptn_20.
                    Case 139

                        If Me.ckTb_modptn_20.Checked And non_acquistato Then
                            Me.ckTb_modptn_20.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modptn_20.Text = descrizione_mod
                        End If


                    ' Character 141 drives ckTb_modptn_21.
                    Case 140

                        If Me.ckTb_modptn_21.Checked And non_acquistato Then
                            Me.ckTb_modptn_21.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modptn_21.Text = descrizione_mod
                        End If


                    ' Character 142 drives ckTb_modptn_22.
                    Case 141

                        If Me.ckTb_modptn_22.Checked And non_acquistato Then
                            Me.ckTb_modptn_22.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modptn_22.Text = descrizione_mod
                        End If


                    ' Character 143 drives ckTb_modptn_23.
                    Case 142

                        If Me.ckTb_modptn_23.Checked And non_acquistato Then
                            Me.ckTb_modptn_23.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modptn_23.Text = descrizione_mod
                        End If


                    ' Character 144 drives ckTb_modptn_24.
                    Case 143

                        If Me.ckTb_modptn_24.Checked And non_acquistato Then
                            Me.ckTb_modptn_24.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modptn_24.Text = descrizione_mod
                        End If


                    ' Character 145 drives ckTb_modptn_25.
                    Case 144

                        If Me.ckTb_modptn_25.Checked And non_acquistato Then
                            Me.ckTb_modptn_25.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modptn_25.Text = descrizione_mod
                        End If


                    ' Character 146 drives ckTb_modptn_26.
                    Case 145

                        If Me.ckTb_modptn_26.Checked And non_acquistato Then
                            Me.ckTb_modptn_26.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modptn_26.Text = descrizione_mod
                        End If


                    ' Character 147 drives ckTb_modptn_27.
                    Case 146

                        If Me.ckTb_modptn_27.Checked And non_acquistato Then
                            Me.ckTb_modptn_27.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modptn_27.Text = descrizione_mod
                        End If


                    ' Character 148 drives ckTb_modptn_28.
                    Case 147

                        If Me.ckTb_modptn_28.Checked And non_acquistato Then
                            Me.ckTb_modptn_28.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modptn_28.Text = descrizione_mod
                        End If


                    ' Character 149 drives ckTb_modptn_29.
                    Case 148

                        If Me.ckTb_modptn_29.Checked And non_acquistato Then
                            Me.ckTb_modptn_29.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modptn_29.Text = descrizione_mod
                        End If

                    ' Character 150 drives ckTb_modptn_30. With a 150-character string the loop
                    ' ends here, and only the ckTb_modptnext group keeps its previous captions.
                    Case 149

                        If Me.ckTb_modptn_30.Checked And non_acquistato Then
                            Me.ckTb_modptn_30.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modptn_30.Text = descrizione_mod
                        End If


                        '************************************************************************************************
                        '					E X T
                        '*************************************************************************************

                    Case 150

                        ' ckTb_modptnext_n reads character 150 + n, from 151 to 180. Since 150 +
                        ' 30 = 180, this is the highest position any checkbox uses.
                        If Me.ckTb_modptnext_1.Checked And non_acquistato Then
                            ' ckTb_modptnext_1 reads character 151 and takes its caption from
                            ' OttieniDesModuloAcq(151).
                            Me.ckTb_modptnext_1.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modptnext_1.Text = descrizione_mod
                        End If

                    ' Character 152 drives ckTb_modptnext_2.
                    Case 151

                        If Me.ckTb_modptnext_2.Checked And non_acquistato Then
                            Me.ckTb_modptnext_2.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modptnext_2.Text = descrizione_mod
                        End If

                    ' Character 153 drives ckTb_modptnext_3.
                    Case 152

                        If Me.ckTb_modptnext_3.Checked And non_acquistato Then
                            Me.ckTb_modptnext_3.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modptnext_3.Text = descrizione_mod
                        End If

                    ' Character 154 drives ckTb_modptnext_4.
                    Case 153

                        If Me.ckTb_modptnext_4.Checked And non_acquistato Then
                            Me.ckTb_modptnext_4.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modptnext_4.Text = descrizione_mod
                        End If

                    ' Character 155 drives ckTb_modptnext_5.
                    Case 154

                        If Me.ckTb_modptnext_5.Checked And non_acquistato Then
                            Me.ckTb_modptnext_5.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modptnext_5.Text = descrizione_mod
                        End If

                    ' Character 156 drives ckTb_modptnext_6.
                    Case 155

                        If Me.ckTb_modptnext_6.Checked And non_acquistato Then
                            Me.ckTb_modptnext_6.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modptnext_6.Text = descrizione_mod
                        End If

                    ' Character 157 drives ckTb_modptnext_7.
                    Case 156

                        If Me.ckTb_modptnext_7.Checked And non_acquistato Then
                            Me.ckTb_modptnext_7.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modptnext_7.Text = descrizione_mod
                        End If

                    ' Character 158 drives ckTb_modptnext_8.
                    Case 157

                        If Me.ckTb_modptnext_8.Checked And non_acquistato Then
                            Me.ckTb_modptnext_8.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modptnext_8.Text = descrizione_mod
                        End If

                    ' Character 159 drives ckTb_modptnext_9.
                    Case 158

                        If Me.ckTb_modptnext_9.Checked And non_acquistato Then
                            Me.ckTb_modptnext_9.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modptnext_9.Text = descrizione_mod
                        End If

                    ' Character 160 drives ckTb_modptnext_10, since 150 + 10 = 160.
                    Case 159

                        If Me.ckTb_modptnext_10.Checked And non_acquistato Then
                            Me.ckTb_modptnext_10.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modptnext_10.Text = descrizione_mod
                        End If

                    ' Character 161 drives ckTb_modptnext_11.
                    Case 160

                        If Me.ckTb_modptnext_11.Checked And non_acquistato Then
                            Me.ckTb_modptnext_11.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modptnext_11.Text = descrizione_mod
                        End If


                    ' Character 162 drives ckTb_modptnext_12.
                    Case 161

                        If Me.ckTb_modptnext_12.Checked And non_acquistato Then
                            Me.ckTb_modptnext_12.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modptnext_12.Text = descrizione_mod
                        End If


                    ' Character 163 drives ckTb_modptnext_13.
                    Case 162

                        If Me.ckTb_modptnext_13.Checked And non_acquistato Then
                            Me.ckTb_modptnext_13.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modptnext_13.Text = descrizione_mod
                        End If

                    ' Character 164 drives ckTb_modptnext_14.
                    Case 163

                        If Me.ckTb_modptnext_14.Checked And non_acquistato Then
                            Me.ckTb_modptnext_14.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modptnext_14.Text = descrizione_mod
                        End If


                    ' Character 165 drives ckTb_modptnext_15, which ends the first half of the
                    ' last group.
                    Case 164

                        If Me.ckTb_modptnext_15.Checked And non_acquistato Then
                            Me.ckTb_modptnext_15.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modptnext_15.Text = descrizione_mod
                        End If

                    ' Character 166 drives ckTb_modptnext_16.
                    Case 165

                        If Me.ckTb_modptnext_16.Checked And non_acquistato Then
                            Me.ckTb_modptnext_16.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modptnext_16.Text = descrizione_mod
                        End If


                    ' Character 167 drives ckTb_modptnext_17.
                    Case 166

                        If Me.ckTb_modptnext_17.Checked And non_acquistato Then
                            Me.ckTb_modptnext_17.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modptnext_17.Text = descrizione_mod
                        End If


                    ' Character 168 drives ckTb_modptnext_18.
                    Case 167

                        If Me.ckTb_modptnext_18.Checked And non_acquistato Then
                            Me.ckTb_modptnext_18.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modptnext_18.Text = descrizione_mod
                        End If


                    ' Character 169 drives ckTb_modptnext_19.
                    Case 168

                        If Me.ckTb_modptnext_19.Checked And non_acquistato Then
                            Me.ckTb_modptnext_19.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modptnext_19.Text = descrizione_mod
                        End If


                    ' Character 170 drives ckTb_modptnext_20.
                    Case 169

                        If Me.ckTb_modptnext_20.Checked And non_acquistato Then
                            Me.ckTb_modptnext_20.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modptnext_20.Text = descrizione_mod
                        End If


                    ' Character 171 drives ckTb_modptnext_21.
                    Case 170

                        If Me.ckTb_modptnext_21.Checked And non_acquistato Then
                            Me.ckTb_modptnext_21.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modptnext_21.Text = descrizione_mod
                        End If


                    ' Character 172 drives ckTb_modptnext_22.
                    Case 171

                        If Me.ckTb_modptnext_22.Checked And non_acquistato Then
                            Me.ckTb_modptnext_22.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modptnext_22.Text = descrizione_mod
                        End If


                    ' Character 173 drives ckTb_modptnext_23.
                    Case 172

                        If Me.ckTb_modptnext_23.Checked And non_acquistato Then
                            Me.ckTb_modptnext_23.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modptnext_23.Text = descrizione_mod
                        End If


                    ' Character 174 drives ckTb_modptnext_24.
                    Case 173

                        If Me.ckTb_modptnext_24.Checked And non_acquistato Then
                            Me.ckTb_modptnext_24.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modptnext_24.Text = descrizione_mod
                        End If


                    ' Character 175 drives ckTb_modptnext_25.
                    Case 174

                        If Me.ckTb_modptnext_25.Checked And non_acquistato Then
                            Me.ckTb_modptnext_25.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modptnext_25.Text = descrizione_mod
                        End If


                    ' Character 176 drives ckTb_modptnext_26.
                    Case 175

                        If Me.ckTb_modptnext_26.Checked And non_acquistato Then
                            Me.ckTb_modptnext_26.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modptnext_26.Text = descrizione_mod
                        End If


                    ' Character 177 drives ckTb_modptnext_27.
                    Case 176

                        If Me.ckTb_modptnext_27.Checked And non_acquistato Then
                            Me.ckTb_modptnext_27.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modptnext_27.Text = descrizione_mod
                        End If


                    ' Character 178 drives ckTb_modptnext_28.
                    Case 177

                        If Me.ckTb_modptnext_28.Checked And non_acquistato Then
                            Me.ckTb_modptnext_28.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modptnext_28.Text = descrizione_mod
                        End If


                    ' Character 179 drives ckTb_modptnext_29.
                    Case 178

                        If Me.ckTb_modptnext_29.Checked And non_acquistato Then
                            Me.ckTb_modptnext_29.Text = descrizione_mod & colore_stringa
                        Else
                            Me.ckTb_modptnext_29.Text = descrizione_mod
                        End If

                    ' Character 180 drives ckTb_modptnext_30, the 180th checkbox. The eight groups
                    ' hold four times 15 plus four times 30, which is 60 + 120 = 180 boxes.
                    Case 179

                        ' This is the highest handled position, i = 179. Each Case must stay in
                        ' step with the position that the string and OttieniDesModuloAcq use for
                        ' the same section, or captions and flags end up on the wrong checkbox.
                        If Me.ckTb_modptnext_30.Checked And non_acquistato Then
                            ' With a string of exactly 180 characters, this is the last caption
                            ' written before the loop ends and the method returns without reaching
                            ' GestError.
                            Me.ckTb_modptnext_30.Text = descrizione_mod & colore_stringa
                        Else
                            ' Like every Else above, this assignment removes a marker left by an
                            ' earlier call when the box is now unticked or its character is no
                            ' longer "N".
                            Me.ckTb_modptnext_30.Text = descrizione_mod
                        End If


                End Select

            Next

        Catch err As Exception

            ' Any exception, for instance from GetModuliAcq or OttieniDesModuloAcq, ends the loop
            ' at the current position. Captions already processed keep their new text and the rest
            ' keep their old text, since nothing is rolled back.
            GestError(err, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)

        End Try

    End Sub


#End Region

End Class
