' Loads one settings record for the current company into the form and keeps the partner-module
' checkboxes labelled and coloured. Apri sets an international flag on oCleInsg from the company's
' extended module mask and asks oCleInsg to load dsInsg. It then binds the TABINSG table to dcInsg
' and the controls, and when that table is empty it creates, defaults and saves a new row before
' moving to the first row. Afterwards it fills the checkbox captions through AssegnaNomiPartner
' and calls ColoraCheckBox and GctlSetRoules. Each CheckedChanged handler here calls
' ColoraCheckBox again, so the colouring is redone whenever one of these boxes changes state.
#Region "Form"

Partial Public Class FRM__INSG
    Inherits FRM__CHIL

#Region "Controlli Degli Eventi"

    ''' <summary>
    ''' Declaring these checkboxes WithEvents is what lets the Handles clauses below attach to their
    ''' CheckedChanged events. The wiring belongs to the field, so it follows whatever control is
    ''' later assigned to it.
    ''' </summary>
    Public WithEvents ckTb_modptn_1 As NTSCheckBox
    ''' <summary>
    ''' The thirty ckTb_modptnext_N fields are numbered from 1, while AssegnaNomiPartner counts
    ''' table rows from 0. Row i of the second table therefore labels ckTb_modptnext_(i+1); for
    ''' example, row 4 sets ckTb_modptnext_5.
    ''' </summary>
    Public WithEvents ckTb_modptnext_1 As NTSCheckBox
    Public WithEvents ckTb_modptnext_2 As NTSCheckBox
    Public WithEvents ckTb_modptnext_3 As NTSCheckBox
    Public WithEvents ckTb_modptnext_4 As NTSCheckBox
    Public WithEvents ckTb_modptnext_5 As NTSCheckBox
    Public WithEvents ckTb_modptnext_6 As NTSCheckBox
    Public WithEvents ckTb_modptnext_7 As NTSCheckBox
    Public WithEvents ckTb_modptnext_8 As NTSCheckBox
    Public WithEvents ckTb_modptnext_9 As NTSCheckBox
    Public WithEvents ckTb_modptnext_10 As NTSCheckBox
    Public WithEvents ckTb_modptnext_11 As NTSCheckBox
    Public WithEvents ckTb_modptnext_12 As NTSCheckBox
    Public WithEvents ckTb_modptnext_13 As NTSCheckBox
    Public WithEvents ckTb_modptnext_14 As NTSCheckBox
    Public WithEvents ckTb_modptnext_15 As NTSCheckBox
    Public WithEvents ckTb_modptnext_16 As NTSCheckBox
    Public WithEvents ckTb_modptnext_17 As NTSCheckBox
    Public WithEvents ckTb_modptnext_18 As NTSCheckBox
    Public WithEvents ckTb_modptnext_19 As NTSCheckBox
    Public WithEvents ckTb_modptnext_20 As NTSCheckBox
    Public WithEvents ckTb_modptnext_21 As NTSCheckBox
    Public WithEvents ckTb_modptnext_22 As NTSCheckBox
    Public WithEvents ckTb_modptnext_23 As NTSCheckBox
    Public WithEvents ckTb_modptnext_24 As NTSCheckBox
    Public WithEvents ckTb_modptnext_25 As NTSCheckBox
    Public WithEvents ckTb_modptnext_26 As NTSCheckBox
    Public WithEvents ckTb_modptnext_27 As NTSCheckBox
    Public WithEvents ckTb_modptnext_28 As NTSCheckBox
    Public WithEvents ckTb_modptnext_29 As NTSCheckBox
    Public WithEvents ckTb_modptnext_30 As NTSCheckBox

#Region " Moduli partner "
    ''' <summary>
    ''' Every handler in this region has the same body. It recomputes the checkbox colouring through
    ''' ColoraCheckBox and passes any exception, with the form, to CLN__STD.GestError, so a failure
    ''' while colouring does not leave the event. Being Overridable, a derived form can change one
    ''' box's reaction without touching the others.
    ''' </summary>
    Public Overridable Sub ckTb_modptn_29_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modptn_29.CheckedChanged
        Try
            ' The handlers do not look at bInLoad. If Checked changes while Bindcontrols is
            ' pushing values into the boxes, ColoraCheckBox runs at that point too, and it runs
            ' again explicitly at the end of Apri.
            ColoraCheckBox()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub ckTb_modptn_30_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modptn_30.CheckedChanged
        Try
            ColoraCheckBox()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    ''' <summary>
    ''' From here on there is one handler per ckTb_modptnext_N box, 1 through 30, all with the same
    ''' body. Adding a box means adding a field, a handler with its Handles clause and a Case in the
    ''' second loop of AssegnaNomiPartner.
    ''' </summary>
    Public Overridable Sub ckTb_modptnext_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modptnext_1.CheckedChanged
        Try
            ColoraCheckBox()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub ckTb_modptnext_2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modptnext_2.CheckedChanged
        Try
            ColoraCheckBox()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub ckTb_modptnext_3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modptnext_3.CheckedChanged
        Try
            ColoraCheckBox()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub ckTb_modptnext_4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modptnext_4.CheckedChanged
        Try
            ColoraCheckBox()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub ckTb_modptnext_5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modptnext_5.CheckedChanged
        Try
            ColoraCheckBox()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub ckTb_modptnext_6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modptnext_6.CheckedChanged
        Try
            ColoraCheckBox()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub ckTb_modptnext_7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modptnext_7.CheckedChanged
        Try
            ColoraCheckBox()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub ckTb_modptnext_8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modptnext_8.CheckedChanged
        Try
            ColoraCheckBox()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub ckTb_modptnext_9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modptnext_9.CheckedChanged
        Try
            ColoraCheckBox()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub ckTb_modptnext_10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modptnext_10.CheckedChanged
        Try
            ColoraCheckBox()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub ckTb_modptnext_11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modptnext_11.CheckedChanged
        Try
            ColoraCheckBox()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub ckTb_modptnext_12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modptnext_12.CheckedChanged
        Try
            ColoraCheckBox()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub ckTb_modptnext_13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modptnext_13.CheckedChanged
        Try
            ColoraCheckBox()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub ckTb_modptnext_14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modptnext_14.CheckedChanged
        Try
            ColoraCheckBox()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub ckTb_modptnext_15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modptnext_15.CheckedChanged
        Try
            ColoraCheckBox()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub ckTb_modptnext_16_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modptnext_16.CheckedChanged
        Try
            ColoraCheckBox()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub ckTb_modptnext_17_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modptnext_17.CheckedChanged
        Try
            ColoraCheckBox()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub ckTb_modptnext_18_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modptnext_18.CheckedChanged
        Try
            ColoraCheckBox()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub ckTb_modptnext_19_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modptnext_19.CheckedChanged
        Try
            ColoraCheckBox()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub ckTb_modptnext_20_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modptnext_20.CheckedChanged
        Try
            ColoraCheckBox()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub ckTb_modptnext_21_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modptnext_21.CheckedChanged
        Try
            ColoraCheckBox()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub ckTb_modptnext_22_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modptnext_22.CheckedChanged
        Try
            ColoraCheckBox()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub ckTb_modptnext_23_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modptnext_23.CheckedChanged
        Try
            ColoraCheckBox()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub ckTb_modptnext_24_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modptnext_24.CheckedChanged
        Try
            ColoraCheckBox()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub ckTb_modptnext_25_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modptnext_25.CheckedChanged
        Try
            ColoraCheckBox()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub ckTb_modptnext_26_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modptnext_26.CheckedChanged
        Try
            ColoraCheckBox()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub ckTb_modptnext_27_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modptnext_27.CheckedChanged
        Try
            ColoraCheckBox()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub ckTb_modptnext_28_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modptnext_28.CheckedChanged
        Try
            ColoraCheckBox()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub ckTb_modptnext_29_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modptnext_29.CheckedChanged
        Try
            ColoraCheckBox()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    ''' <summary>
    ''' ckTb_modptnext_30 is the last box in the series. AssegnaNomiPartner labels it from row index
    ''' 29, the highest row index it uses.
    ''' </summary>
    Public Overridable Sub ckTb_modptnext_30_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modptnext_30.CheckedChanged
        Try
            ColoraCheckBox()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
#End Region

#End Region

#Region "Apertura Maschera"
    ''' <summary>
    ''' Opens the company settings for DittaCorrente. It loads the record, creates and saves one
    ''' with default values when none exists, then labels the partner-module checkboxes and colours
    ''' the module checkboxes.
    ''' </summary>
    Public Overridable Function Apri() As Boolean
        Try
            ' The And isolates a single bit of the company's extended module mask, and the flag is
            ' True only when that bit is set. For example, a mask of 131073 gives 131072
            ' (non-zero, True), while a mask of 1 gives 0 (False).
            oCleInsg.bInternazionale = ((oMenu.ModuliExtDittaDitt(DittaCorrente) And 131072) <> 0)

            ' The flag is set before this call, so it is already in place when oCleInsg.Apri loads
            ' dsInsg. A False result closes the form at once and returns False, which skips
            ' binding, defaults and captions.
            If oCleInsg.Apri(DittaCorrente, dsInsg) = False Then
                Me.Close()
                Return False
            End If

            ' The TABINSG table must be attached to dcInsg before Bindcontrols runs, so the
            ' controls bind through dcInsg to the loaded rows.
            dcInsg.DataSource = dsInsg.Tables("TABINSG")
            ' AcceptChanges marks every loaded row as Unchanged. This means the rows just read are
            ' not treated as pending edits, and only changes made after this point show up as
            ' modified.
            dsInsg.AcceptChanges()

            ' bInLoad is True only for the duration of Bindcontrols. The Finally block clears it
            ' again if Bindcontrols throws and this line is skipped.
            bInLoad = True
            Bindcontrols()
            bInLoad = False


            ' An empty table means the company has no settings record yet. In that case one is
            ' created, filled with default values and saved before the form shows anything, so the
            ' user always starts from a stored row.
            If dsInsg.Tables("TABINSG").Rows.Count = 0 Then
                oCleInsg.Nuovo()
                ' Moving to the last position puts the binding on the row that a newly appended
                ' row would occupy. This happens before GctlApplicaDefaultValue, so the defaults
                ' go to that row and not to some earlier position.
                dcInsg.MoveLast()
                GctlApplicaDefaultValue(False)
                ' Saving happens right after defaults are applied, which makes the new record
                ' exist in storage even if the user closes the form without editing.
                oCleInsg.Salva(False)
            End If

            ' ResetBindings(False) makes the bound controls re-read their values without a schema
            ' change. The controls therefore show the row as it stands after load or after the
            ' defaults and save above.
            dcInsg.ResetBindings(False)
            ' MoveFirst leaves the first row current. With a single settings row per company, that
            ' is the row the user edits.
            dcInsg.MoveFirst()

            ' These three calls come last, after the current row is fixed. Captions, colouring and
            ' the rules from GctlSetRoules are applied to the record the user will see, not to a
            ' row that is still being positioned.
            AssegnaNomiPartner()
            ColoraCheckBox()
            GctlSetRoules()

            ' A record that could not be opened returns False above. If an exception is caught, the
            ' function ends without a Return and so gives the Boolean default, False.
            Return True
        Catch ex As Exception
            ' Errors are reported through CLN__STD.GestError and not rethrown. Apri then falls
            ' through to its default return value, as the comment above notes.
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        Finally
            ' Clearing bInLoad here covers all three exits: the early return, the normal return
            ' and an exception.
            bInLoad = False
        End Try
    End Function

#End Region

#Region "Routine utilizzate nel form"

    ''' <summary>
    ''' Sets the caption of each partner-module checkbox to the "cod" value of the matching row from
    ''' two tables that oCleInsg.AssegnaNomiPartner provides: ckTb_modptn_N from the first table and
    ''' ckTb_modptnext_N from the second. Rows are matched by position, not by any key.
    ''' </summary>
    Public Overridable Sub AssegnaNomiPartner()
        Dim dtPtn As New DataTable
        Dim dtPtnext As New DataTable
        Dim iCont As Integer
        Dim cod As String
        Try
            ' The two tables created above are passed to oCleInsg.AssegnaNomiPartner, and the
            ' loops below read whatever rows dtPtn and dtPtnext hold after the call. If a table
            ' has no rows, its loop does not run and its checkboxes keep their current captions.
            oCleInsg.AssegnaNomiPartner(dtPtn, dtPtnext)
            ' Row index iCont labels box iCont+1; row 0 sets ckTb_modptn_1 and row 29 sets
            ' ckTb_modptn_30. With fewer than thirty rows, the remaining boxes keep their existing
            ' text. Rows with an index of 30 or more match no Case and are ignored.
            For iCont = 0 To dtPtn.Rows.Count - 1
                ' ToString turns a DBNull "cod" into an empty string, so a null code clears the
                ' caption. If the table has no "cod" column, Item throws, and the Catch below ends
                ' the whole method.
                cod = dtPtn.Rows(iCont).Item("cod").ToString()
                ' Each "Case Is = n" is a plain equality test on the row index, so exactly one or
                ' no branch runs per row.
                Select Case iCont
                    Case Is = 0
                        ckTb_modptn_1.Text = cod
                    Case Is = 1
                        ckTb_modptn_2.Text = cod
                    Case Is = 2
                        ckTb_modptn_3.Text = cod
                    Case Is = 3
                        ckTb_modptn_4.Text = cod
                    Case Is = 4
                        ckTb_modptn_5.Text = cod
                    Case Is = 5
                        ckTb_modptn_6.Text = cod
                    Case Is = 6
                        ckTb_modptn_7.Text = cod
                    Case Is = 7
                        ckTb_modptn_8.Text = cod
                    Case Is = 8
                        ckTb_modptn_9.Text = cod
                    Case Is = 9
                        ckTb_modptn_10.Text = cod
                    Case Is = 10
                        ckTb_modptn_11.Text = cod
                    Case Is = 11
                        ckTb_modptn_12.Text = cod
                    Case Is = 12
                        ckTb_modptn_13.Text = cod
                    Case Is = 13
                        ckTb_modptn_14.Text = cod
                    Case Is = 14
                        ckTb_modptn_15.Text = cod
                    Case Is = 15
                        ckTb_modptn_16.Text = cod
                    Case Is = 16
                        ckTb_modptn_17.Text = cod
                    Case Is = 17
                        ckTb_modptn_18.Text = cod
                    Case Is = 18
                        ckTb_modptn_19.Text = cod
                    Case Is = 19
                        ckTb_modptn_20.Text = cod
                    Case Is = 20
                        ckTb_modptn_21.Text = cod
                    Case Is = 21
                        ckTb_modptn_22.Text = cod
                    Case Is = 22
                        ckTb_modptn_23.Text = cod
                    Case Is = 23
                        ckTb_modptn_24.Text = cod
                    Case Is = 24
                        ckTb_modptn_25.Text = cod
                    Case Is = 25
                        ckTb_modptn_26.Text = cod
                    Case Is = 26
                        ckTb_modptn_27.Text = cod
                    Case Is = 27
                        ckTb_modptn_28.Text = cod
                    Case Is = 28
                        ckTb_modptn_29.Text = cod
                    Case Is = 29
                        ckTb_modptn_30.Text = cod
                End Select
            Next
            ' The second table is mapped in the same way onto ckTb_modptnext_1 to
            ' ckTb_modptnext_30. It runs only if the first loop finished without an exception.
            For iCont = 0 To dtPtnext.Rows.Count - 1
                cod = dtPtnext.Rows(iCont).Item("cod").ToString()
                Select Case iCont
                    Case Is = 0
                        ckTb_modptnext_1.Text = cod
                    Case Is = 1
                        ckTb_modptnext_2.Text = cod
                    Case Is = 2
                        ckTb_modptnext_3.Text = cod
                    Case Is = 3
                        ckTb_modptnext_4.Text = cod
                    Case Is = 4
                        ckTb_modptnext_5.Text = cod
                    Case Is = 5
                        ckTb_modptnext_6.Text = cod
                    Case Is = 6
                        ckTb_modptnext_7.Text = cod
                    Case Is = 7
                        ckTb_modptnext_8.Text = cod
                    Case Is = 8
                        ckTb_modptnext_9.Text = cod
                    Case Is = 9
                        ckTb_modptnext_10.Text = cod
                    Case Is = 10
                        ckTb_modptnext_11.Text = cod
                    Case Is = 11
                        ckTb_modptnext_12.Text = cod
                    Case Is = 12
                        ckTb_modptnext_13.Text = cod
                    Case Is = 13
                        ckTb_modptnext_14.Text = cod
                    Case Is = 14
                        ckTb_modptnext_15.Text = cod
                    Case Is = 15
                        ckTb_modptnext_16.Text = cod
                    Case Is = 16
                        ckTb_modptnext_17.Text = cod
                    Case Is = 17
                        ckTb_modptnext_18.Text = cod
                    Case Is = 18
                        ckTb_modptnext_19.Text = cod
                    Case Is = 19
                        ckTb_modptnext_20.Text = cod
                    Case Is = 20
                        ckTb_modptnext_21.Text = cod
                    Case Is = 21
                        ckTb_modptnext_22.Text = cod
                    Case Is = 22
                        ckTb_modptnext_23.Text = cod
                    Case Is = 23
                        ckTb_modptnext_24.Text = cod
                    Case Is = 24
                        ckTb_modptnext_25.Text = cod
                    Case Is = 25
                        ckTb_modptnext_26.Text = cod
                    Case Is = 26
                        ckTb_modptnext_27.Text = cod
                    Case Is = 27
                        ckTb_modptnext_28.Text = cod
                    Case Is = 28
                        ckTb_modptnext_29.Text = cod
                    Case Is = 29
                        ckTb_modptnext_30.Text = cod
                End Select
            Next
        Catch ex As Exception
            ' An exception in either loop stops all further labelling. Captions already set before
            ' the failure keep their new text, and the error goes to CLN__STD.GestError without
            ' reaching Apri, which then carries on with ColoraCheckBox.
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

#End Region

End Class

#End Region
