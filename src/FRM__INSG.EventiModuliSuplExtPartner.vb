Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Controls

Imports SytaVan.CLN__STD

Partial Public Class FRM__INSG
    Inherits SytaVan.FRM__CHIL

#Region " Moduli supplementari estesi "
    ''' <summary>
    ''' Every handler in this region has the same body and differs only in the control named in its
    ''' Handles clause. That clause is the only wiring, so renaming or deleting a ckTb_modsupext box
    ''' in the designer stops this file compiling until the matching handler is renamed or removed
    ''' too.
    ''' </summary>
    Public Overridable Sub ckTb_modsupext_2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modsupext_2.CheckedChanged
        ' The Try keeps a failure in the recolouring inside this event. Without it, the exception
        ' would travel back into whatever changed Checked, which may be the user's click or code
        ' that is filling the form.
        Try
            ' CheckedChanged fires after the new value is in place, so ColoraCheckBox reads the
            ' updated state of this box. It fires for code that assigns Checked as well as for
            ' clicks, so loading a record runs the colouring once for every box whose value
            ' actually changes. Assigning the value a box already holds raises nothing.
            ColoraCheckBox()
        Catch ex As Exception
            ' The exception is passed to GestError for reporting and logging and is then dropped.
            ' Execution returns normally to the code that changed Checked, and the box keeps its
            ' new value even when the colouring failed.
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    ''' <summary>
    ''' Like box 2, this handler is bound only by its Handles clause. The event is subscribed
    ''' whenever the control is assigned to its WithEvents field, and the subscription moves with
    ''' the field if it is later set to another control.
    ''' </summary>
    Public Overridable Sub ckTb_modsupext_3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modsupext_3.CheckedChanged
        Try
            ' Neither sender nor e is read, so ColoraCheckBox is called without being told which
            ' box changed or whether it was ticked or unticked. Whatever it colours has to be
            ' worked out from the current state of the form, which is why every handler in both
            ' regions can share the same call.
            ColoraCheckBox()
        Catch ex As Exception
            ' Catch ex As Exception takes every exception derived from System.Exception, so any
            ' failure inside ColoraCheckBox ends here. An exception thrown by GestError itself is
            ' outside the Try and travels back to the code that changed Checked.
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    ''' <summary>
    ''' Because the method is Public Overridable, a derived form can override it to change what box
    ''' 4 does. The Handles clause stays on this declaration and the event reaches the method
    ''' through a virtual call, so the override runs in place of this body. An override that also
    ''' declares Handles for the same event is subscribed a second time and runs twice per change.
    ''' </summary>
    Public Overridable Sub ckTb_modsupext_4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modsupext_4.CheckedChanged
        Try
            ' The event is raised from inside the setter of Checked, so ColoraCheckBox runs
            ' synchronously on the same thread. The colours are applied before the assignment
            ' returns to its caller.
            ColoraCheckBox()
        Catch ex As Exception
            ' oApp.InfoError and oApp.ErrorLogFile are read only after an exception has been
            ' caught, at the moment of the failure. A change to either value between events
            ' therefore applies to the next failure reported by any box.
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    ''' <summary>
    ''' Box 5 has the same shape as every other handler here. A change meant for one box only
    ''' belongs in that box's handler, while a change meant for every box belongs in ColoraCheckBox,
    ''' so that the identical copies stay identical.
    ''' </summary>
    Public Overridable Sub ckTb_modsupext_5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modsupext_5.CheckedChanged
        Try
            ' If ColoraCheckBox assigns a new value to Checked on any box handled in this file,
            ' that assignment raises CheckedChanged again. It re-enters one of these handlers
            ' before the outer call has returned.
            ColoraCheckBox()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    ''' <summary>
    ''' The event fires once per box. Loading a record that flips boxes 2, 6 and 9 runs
    ''' ColoraCheckBox three times, once from each handler, in the order the loading code assigns
    ''' them. Only the third run sees the final state of all three boxes.
    ''' </summary>
    Public Overridable Sub ckTb_modsupext_6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modsupext_6.CheckedChanged
        Try
            ColoraCheckBox()
        Catch ex As Exception
            ' Each handler passes Me, so GestError receives this form instance for every box in
            ' both regions.
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    ''' <summary>
    ''' Boxes 2 to 30 each have one handler here, 29 in all. A box added to this group in the
    ''' designer triggers no colouring on change until a handler with a matching Handles clause is
    ''' written.
    ''' </summary>
    Public Overridable Sub ckTb_modsupext_7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modsupext_7.CheckedChanged
        Try
            ColoraCheckBox()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    ''' <summary>
    ''' Removing this method alone leaves box 8 storing its value as before. Its ticks and unticks
    ''' no longer reach ColoraCheckBox from this file, so the colours refresh only when some other
    ''' handled box changes.
    ''' </summary>
    Public Overridable Sub ckTb_modsupext_8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modsupext_8.CheckedChanged
        Try
            ColoraCheckBox()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    ''' <summary>
    ''' The handler returns nothing and sets no flag. The code that changed Checked cannot learn
    ''' from the event whether the colouring succeeded, and the call to GestError is the only trace
    ''' of a failure.
    ''' </summary>
    Public Overridable Sub ckTb_modsupext_9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modsupext_9.CheckedChanged
        Try
            ColoraCheckBox()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub ckTb_modsupext_10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modsupext_10.CheckedChanged
        ' The Try covers only the call and has no Finally or undo step. A failure part way through
        ' ColoraCheckBox leaves in place whatever colours it had already applied.
        Try
            ColoraCheckBox()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    ''' <summary>
    ''' Names in a Handles clause are checked at compile time against the WithEvents fields of
    ''' FRM__INSG. A mistyped box number here is a build error rather than a subscription that
    ''' silently never fires.
    ''' </summary>
    Public Overridable Sub ckTb_modsupext_11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modsupext_11.CheckedChanged
        Try
            ColoraCheckBox()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub ckTb_modsupext_12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modsupext_12.CheckedChanged
        Try
            ColoraCheckBox()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    ''' <summary>
    ''' Every handler passes the same arguments to GestError, True included. Changing them in one
    ''' handler alone would make that box report failures differently from its neighbours.
    ''' </summary>
    Public Overridable Sub ckTb_modsupext_13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modsupext_13.CheckedChanged
        Try
            ColoraCheckBox()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    ''' <summary>
    ''' The two groups are wired through separate methods, so one box can be overridden or removed
    ''' without touching any handler in the other group.
    ''' </summary>
    Public Overridable Sub ckTb_modsupext_14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modsupext_14.CheckedChanged
        Try
            ColoraCheckBox()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub ckTb_modsupext_15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modsupext_15.CheckedChanged
        Try
            ColoraCheckBox()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub ckTb_modsupext_16_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modsupext_16.CheckedChanged
        Try
            ColoraCheckBox()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub ckTb_modsupext_17_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modsupext_17.CheckedChanged
        Try
            ColoraCheckBox()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub ckTb_modsupext_18_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modsupext_18.CheckedChanged
        Try
            ColoraCheckBox()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub ckTb_modsupext_19_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modsupext_19.CheckedChanged
        Try
            ColoraCheckBox()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    ''' <summary>
    ''' These are CheckedChanged handlers, not click handlers. A toggle from the keyboard, a mouse
    ''' click and an assignment from code all take this same path.
    ''' </summary>
    Public Overridable Sub ckTb_modsupext_20_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modsupext_20.CheckedChanged
        Try
            ColoraCheckBox()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub ckTb_modsupext_21_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modsupext_21.CheckedChanged
        Try
            ColoraCheckBox()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub ckTb_modsupext_22_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modsupext_22.CheckedChanged
        Try
            ColoraCheckBox()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub ckTb_modsupext_23_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modsupext_23.CheckedChanged
        Try
            ColoraCheckBox()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    ''' <summary>
    ''' An exception in one box's colouring does not stop the others. If a loop sets boxes 24 and
    ''' 25, the failure in 24's handler is logged and swallowed, the loop goes on to set 25, and
    ''' 25's handler calls ColoraCheckBox afresh.
    ''' </summary>
    Public Overridable Sub ckTb_modsupext_24_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modsupext_24.CheckedChanged
        Try
            ColoraCheckBox()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub ckTb_modsupext_25_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modsupext_25.CheckedChanged
        Try
            ColoraCheckBox()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub ckTb_modsupext_26_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modsupext_26.CheckedChanged
        Try
            ColoraCheckBox()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub ckTb_modsupext_27_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modsupext_27.CheckedChanged
        Try
            ColoraCheckBox()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub ckTb_modsupext_28_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modsupext_28.CheckedChanged
        Try
            ColoraCheckBox()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub ckTb_modsupext_29_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modsupext_29.CheckedChanged
        Try
            ColoraCheckBox()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    ''' <summary>
    ''' Box 30 is the last handler in the supplementary group. The partner group below starts again
    ''' at 1, and both groups feed the same ColoraCheckBox, so a number in one group has no link to
    ''' the same number in the other.
    ''' </summary>
    Public Overridable Sub ckTb_modsupext_30_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modsupext_30.CheckedChanged
        Try
            ColoraCheckBox()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
#End Region
#Region " Moduli partner "
    ''' <summary>
    ''' The partner-module handlers repeat the supplementary-module pattern above and call the same
    ''' ColoraCheckBox. Both groups therefore share one colouring routine, and changing that routine
    ''' changes the response to a tick in either group.
    ''' </summary>
    Public Overridable Sub ckTb_modptn_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modptn_1.CheckedChanged
        Try
            ' Run for every change of Checked, whether by click or by code, just like the
            ' supplementary boxes. Filling these boxes in a loop recolours once per box that
            ' changes.
            ColoraCheckBox()
        Catch ex As Exception
            ' Swallowed after GestError just like the supplementary boxes, so a failure here does
            ' not undo the tick and does not stop the code that set it.
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    ''' <summary>
    ''' Like partner box 1, this handler discards sender. ColoraCheckBox therefore cannot tell from
    ''' the call whether a partner box or a supplementary box set it off.
    ''' </summary>
    Public Overridable Sub ckTb_modptn_2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modptn_2.CheckedChanged
        Try
            ColoraCheckBox()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub ckTb_modptn_3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modptn_3.CheckedChanged
        Try
            ' 28 partner handlers plus 29 supplementary handlers give 57 routes into
            ' ColoraCheckBox. A record load that flips every one of these boxes runs it 57 times,
            ' one after another.
            ColoraCheckBox()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub ckTb_modptn_4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modptn_4.CheckedChanged
        Try
            ColoraCheckBox()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    ''' <summary>
    ''' An override of a partner handler in a derived form replaces this body for that one box only.
    ''' If the override calls ColoraCheckBox without its own Try and GestError, a failure there
    ''' reaches the code that set Checked.
    ''' </summary>
    Public Overridable Sub ckTb_modptn_5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modptn_5.CheckedChanged
        Try
            ColoraCheckBox()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub ckTb_modptn_6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modptn_6.CheckedChanged
        Try
            ColoraCheckBox()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub ckTb_modptn_7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modptn_7.CheckedChanged
        Try
            ColoraCheckBox()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub ckTb_modptn_8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modptn_8.CheckedChanged
        Try
            ColoraCheckBox()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub ckTb_modptn_9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modptn_9.CheckedChanged
        Try
            ColoraCheckBox()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub ckTb_modptn_10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modptn_10.CheckedChanged
        Try
            ColoraCheckBox()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    ''' <summary>
    ''' The handler does no work before or after the call, so ColoraCheckBox alone decides what
    ''' changes on screen. Any statement added after the call inside the Try would be skipped
    ''' whenever ColoraCheckBox throws, because control jumps straight to the Catch.
    ''' </summary>
    Public Overridable Sub ckTb_modptn_11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modptn_11.CheckedChanged
        Try
            ColoraCheckBox()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub ckTb_modptn_12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modptn_12.CheckedChanged
        Try
            ColoraCheckBox()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub ckTb_modptn_13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modptn_13.CheckedChanged
        Try
            ColoraCheckBox()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub ckTb_modptn_14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modptn_14.CheckedChanged
        Try
            ColoraCheckBox()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    ''' <summary>
    ''' The ByVal Object and EventArgs parameters match the EventHandler signature that
    ''' CheckedChanged uses. Changing the parameter list breaks the Handles clause at compile time.
    ''' </summary>
    Public Overridable Sub ckTb_modptn_15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modptn_15.CheckedChanged
        Try
            ColoraCheckBox()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub ckTb_modptn_16_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modptn_16.CheckedChanged
        Try
            ColoraCheckBox()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub ckTb_modptn_17_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modptn_17.CheckedChanged
        Try
            ColoraCheckBox()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub ckTb_modptn_18_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modptn_18.CheckedChanged
        Try
            ColoraCheckBox()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub ckTb_modptn_19_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modptn_19.CheckedChanged
        Try
            ColoraCheckBox()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub ckTb_modptn_20_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modptn_20.CheckedChanged
        Try
            ColoraCheckBox()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub ckTb_modptn_21_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modptn_21.CheckedChanged
        Try
            ColoraCheckBox()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub ckTb_modptn_22_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modptn_22.CheckedChanged
        Try
            ColoraCheckBox()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    ''' <summary>
    ''' Partner box 23 reports through the same oApp values as every other box. One change to
    ''' oApp.ErrorLogFile moves the log destination for both groups at once.
    ''' </summary>
    Public Overridable Sub ckTb_modptn_23_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modptn_23.CheckedChanged
        Try
            ColoraCheckBox()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub ckTb_modptn_24_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modptn_24.CheckedChanged
        Try
            ColoraCheckBox()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub ckTb_modptn_25_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modptn_25.CheckedChanged
        Try
            ColoraCheckBox()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub ckTb_modptn_26_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modptn_26.CheckedChanged
        Try
            ColoraCheckBox()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub ckTb_modptn_27_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modptn_27.CheckedChanged
        Try
            ColoraCheckBox()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    ''' <summary>
    ''' Partner box 28 is the last handler in this file. A new partner box needs its own method with
    ''' a Handles clause naming its control, built like this one, before its changes reach
    ''' ColoraCheckBox.
    ''' </summary>
    Public Overridable Sub ckTb_modptn_28_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modptn_28.CheckedChanged
        Try
            ColoraCheckBox()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
#End Region

End Class
