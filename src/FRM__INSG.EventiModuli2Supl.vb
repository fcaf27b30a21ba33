Imports DevExpress.XtraBars
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports SytaVan.CLN__STD

Partial Public Class FRM__INSG
  Inherits FRM__CHIL


#Region "Controlli utente"

#Region "Gruppi logici"

  ''' <summary>
  ''' Every handler in this region is Overridable and bound with Handles in this class. An override
  ''' in a derived form replaces the whole body while keeping the binding. The override must
  ''' therefore call MyBase or ColoraCheckBox itself, or this box stops triggering the recolouring.
  ''' </summary>
  Public Overridable Sub ckTb_mod3_5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_mod3_5.CheckedChanged
    ' No step here depends on which box raised the event, so every mod3 handler in this file has
    ' the same body. A box that needs its own behaviour gets it from extra steps placed before
    ' ColoraCheckBox inside this Try, as ckTb_mod4_11 and ckTb_mod4_15 do.
    Try
      ' ColoraCheckBox takes no argument and sender is not used. Every change recolours from the
      ' current state of the boxes, not just the one that changed.
      ColoraCheckBox()

    Catch ex As Exception
      ' GestError logs and reports the error. The exception is not rethrown, so a failure never
      ' escapes the CheckedChanged event, and the check state the user set stays as it is.
      CLN__STD.GestError(ex, Me, "", Me.oApp.InfoError, Me.oApp.ErrorLogFile, True)
    End Try

  End Sub

  ''' <summary>
  ''' CheckedChanged fires whenever Checked changes, whether from a user click or from code such as
  ''' a binding fill. This handler and its siblings therefore also run while the boxes are being
  ''' loaded, and each run recolours the whole set again.
  ''' </summary>
  Public Overridable Sub ckTb_mod3_6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_mod3_6.CheckedChanged
    Try
      ' Each change gives one full pass. When the fifteen mod3 boxes are set one after another and
      ' all of them change, ColoraCheckBox runs fifteen times, and only the last pass sees the
      ' final state of the whole group.
      ColoraCheckBox()

    Catch ex As Exception
      ' The Catch reads Me.oApp for its error settings, so oApp has to be set before any box wired
      ' here can change state.
      CLN__STD.GestError(ex, Me, "", Me.oApp.InfoError, Me.oApp.ErrorLogFile, True)
    End Try

  End Sub

  ''' <summary>
  ''' Each Handles clause names exactly one control, and Handles needs a WithEvents field of that
  ''' name, as edTb_seriemaxlen is declared in this class. Removing or renaming a box means changing
  ''' its clause here as well, or the partial class no longer compiles.
  ''' </summary>
  Public Overridable Sub ckTb_mod3_7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_mod3_7.CheckedChanged
    Try
      ColoraCheckBox()

    Catch ex As Exception
      CLN__STD.GestError(ex, Me, "", Me.oApp.InfoError, Me.oApp.ErrorLogFile, True)
    End Try

  End Sub

  ''' <summary>
  ''' With one method per box, instead of one method with a combined Handles list, a derived form
  ''' can override the response of a single box without changing any other.
  ''' </summary>
  Public Overridable Sub ckTb_mod3_8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_mod3_8.CheckedChanged
    Try
      ColoraCheckBox()

    Catch ex As Exception
      CLN__STD.GestError(ex, Me, "", Me.oApp.InfoError, Me.oApp.ErrorLogFile, True)
    End Try
  End Sub

  Public Overridable Sub ckTb_mod3_9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_mod3_9.CheckedChanged
    Try
      ColoraCheckBox()

    Catch ex As Exception
      CLN__STD.GestError(ex, Me, "", Me.oApp.InfoError, Me.oApp.ErrorLogFile, True)
    End Try
  End Sub

  Public Overridable Sub ckTb_mod3_10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_mod3_10.CheckedChanged
    Try
      ' ColoraCheckBox must not set Checked on any box wired in this region. Doing so raises
      ' CheckedChanged again, which calls ColoraCheckBox from inside itself.
      ColoraCheckBox()

    Catch ex As Exception
      CLN__STD.GestError(ex, Me, "", Me.oApp.InfoError, Me.oApp.ErrorLogFile, True)
    End Try
  End Sub

  Public Overridable Sub ckTb_mod3_11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_mod3_11.CheckedChanged
    Try
      ColoraCheckBox()

    Catch ex As Exception
      CLN__STD.GestError(ex, Me, "", Me.oApp.InfoError, Me.oApp.ErrorLogFile, True)
    End Try
  End Sub

  ''' <summary>
  ''' Neither sender nor e is read, so a handler can be called directly with Nothing for both, as
  ''' tlbRipristina_ItemClick also accepts a Nothing sender. The only effect is a recolour from the
  ''' current state of the boxes.
  ''' </summary>
  Public Overridable Sub ckTb_mod3_12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_mod3_12.CheckedChanged
    Try
      ColoraCheckBox()

    Catch ex As Exception
      CLN__STD.GestError(ex, Me, "", Me.oApp.InfoError, Me.oApp.ErrorLogFile, True)
    End Try
  End Sub

  Public Overridable Sub ckTb_mod3_13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_mod3_13.CheckedChanged
    Try
      ColoraCheckBox()

    Catch ex As Exception
      CLN__STD.GestError(ex, Me, "", Me.oApp.InfoError, Me.oApp.ErrorLogFile, True)
    End Try
  End Sub

  Public Overridable Sub ckTb_mod3_14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_mod3_14.CheckedChanged
    Try
      ColoraCheckBox()

    Catch ex As Exception
      CLN__STD.GestError(ex, Me, "", Me.oApp.InfoError, Me.oApp.ErrorLogFile, True)
    End Try
  End Sub

  Public Overridable Sub ckTb_mod3_15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_mod3_15.CheckedChanged
    Try
      ' ckTb_mod3_15 closes the mod3 group. ckTb_mod3_1 to ckTb_mod3_4 are wired in
      ' FRM__INSG.Eventi.vb with the same body, so a change to this pattern has to be made in both
      ' files.
      ColoraCheckBox()

    Catch ex As Exception
      CLN__STD.GestError(ex, Me, "", Me.oApp.InfoError, Me.oApp.ErrorLogFile, True)
    End Try
  End Sub

  ''' <summary>
  ''' In the mod4 group, only ckTb_mod4_11 and ckTb_mod4_15 switch off dependent options. A new
  ''' dependency belongs before ColoraCheckBox, as in those two handlers, so the colours come after
  ''' the cascade.
  ''' </summary>
  Public Overridable Sub ckTb_mod4_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_mod4_1.CheckedChanged
    Try
      ColoraCheckBox()

    Catch ex As Exception
      CLN__STD.GestError(ex, Me, "", Me.oApp.InfoError, Me.oApp.ErrorLogFile, True)
    End Try
  End Sub

  Public Overridable Sub ckTb_mod4_2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_mod4_2.CheckedChanged
    Try
      ColoraCheckBox()

    Catch ex As Exception
      CLN__STD.GestError(ex, Me, "", Me.oApp.InfoError, Me.oApp.ErrorLogFile, True)
    End Try
  End Sub

  Public Overridable Sub ckTb_mod4_3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_mod4_3.CheckedChanged
    Try
      ColoraCheckBox()

    Catch ex As Exception
      CLN__STD.GestError(ex, Me, "", Me.oApp.InfoError, Me.oApp.ErrorLogFile, True)
    End Try
  End Sub

  Public Overridable Sub ckTb_mod4_4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_mod4_4.CheckedChanged
    Try
      ColoraCheckBox()

    Catch ex As Exception
      CLN__STD.GestError(ex, Me, "", Me.oApp.InfoError, Me.oApp.ErrorLogFile, True)
    End Try
  End Sub

  Public Overridable Sub ckTb_mod4_5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_mod4_5.CheckedChanged
    Try
      ColoraCheckBox()

    Catch ex As Exception
      CLN__STD.GestError(ex, Me, "", Me.oApp.InfoError, Me.oApp.ErrorLogFile, True)
    End Try
  End Sub

  Public Overridable Sub ckTb_mod4_6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_mod4_6.CheckedChanged
    Try
      ColoraCheckBox()

    Catch ex As Exception
      CLN__STD.GestError(ex, Me, "", Me.oApp.InfoError, Me.oApp.ErrorLogFile, True)
    End Try
  End Sub

  Public Overridable Sub ckTb_mod4_7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_mod4_7.CheckedChanged
    Try
      ColoraCheckBox()

    Catch ex As Exception
      CLN__STD.GestError(ex, Me, "", Me.oApp.InfoError, Me.oApp.ErrorLogFile, True)
    End Try
  End Sub

  Public Overridable Sub ckTb_mod4_8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_mod4_8.CheckedChanged
    Try
      ColoraCheckBox()

    Catch ex As Exception
      CLN__STD.GestError(ex, Me, "", Me.oApp.InfoError, Me.oApp.ErrorLogFile, True)
    End Try
  End Sub

  Public Overridable Sub ckTb_mod4_9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_mod4_9.CheckedChanged
    Try
      ColoraCheckBox()

    Catch ex As Exception
      CLN__STD.GestError(ex, Me, "", Me.oApp.InfoError, Me.oApp.ErrorLogFile, True)
    End Try
  End Sub

  Public Overridable Sub ckTb_mod4_10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_mod4_10.CheckedChanged
    Try
      ColoraCheckBox()

    Catch ex As Exception
      CLN__STD.GestError(ex, Me, "", Me.oApp.InfoError, Me.oApp.ErrorLogFile, True)
    End Try
  End Sub

  ''' <summary>
  ''' The CType to CheckEdit succeeds only while ckTb_mod4_11 is a CheckEdit or derives from one.
  ''' With any other control type the cast throws InvalidCastException and GestError receives it.
  ''' Neither the cascade nor the recolour then runs for that change.
  ''' </summary>
  Public Overridable Sub ckTb_mod4_11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_mod4_11.CheckedChanged
    Try
      ' Checked is read from the control after the change, so it gives the new state. Only
      ' clearing the box cascades. Checking it again does not re-enable anything that
      ' DisabilitaSupl switched off.
      If Not CType(ckTb_mod4_11, DevExpress.XtraEditors.CheckEdit).Checked Then
        ' This runs before ColoraCheckBox so that the recolouring sees the dependent options
        ' already switched off. If this call throws, ColoraCheckBox is skipped for this change and
        ' the error goes to GestError.
        Me.oCleInsg.DisabilitaSupl()
      End If

      ' This runs on both checking and clearing, after any cascade above.
      ColoraCheckBox()

    Catch ex As Exception
      ' Nothing here sets the box back after DisabilitaSupl throws, so it stays cleared. Only a
      ' clearing runs the cascade, so retrying it takes checking the box again, which only
      ' recolours, and then clearing it once more.
      CLN__STD.GestError(ex, Me, "", Me.oApp.InfoError, Me.oApp.ErrorLogFile, True)
    End Try
  End Sub

  Public Overridable Sub ckTb_mod4_12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_mod4_12.CheckedChanged
    Try
      ColoraCheckBox()

    Catch ex As Exception
      CLN__STD.GestError(ex, Me, "", Me.oApp.InfoError, Me.oApp.ErrorLogFile, True)
    End Try
  End Sub

  Public Overridable Sub ckTb_mod4_13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_mod4_13.CheckedChanged
    Try
      ColoraCheckBox()

    Catch ex As Exception
      CLN__STD.GestError(ex, Me, "", Me.oApp.InfoError, Me.oApp.ErrorLogFile, True)
    End Try
  End Sub

  Public Overridable Sub ckTb_mod4_14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_mod4_14.CheckedChanged
    Try
      ColoraCheckBox()

    Catch ex As Exception
      CLN__STD.GestError(ex, Me, "", Me.oApp.InfoError, Me.oApp.ErrorLogFile, True)
    End Try
  End Sub

  ''' <summary>
  ''' ckTb_mod4_15 goes through the same CType to CheckEdit as ckTb_mod4_11, with the same outcome
  ''' if the control is of another type: the cast throws, and the change is neither cascaded nor
  ''' recoloured.
  ''' </summary>
  Public Overridable Sub ckTb_mod4_15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_mod4_15.CheckedChanged
    Try
      ' The rule matches ckTb_mod4_11. Only clearing the box cascades, and checking it again
      ' restores nothing that DisabilitaSupl or DisabilitaPartner switched off.
      If Not CType(ckTb_mod4_15, DevExpress.XtraEditors.CheckEdit).Checked Then
        ' This runs before ColoraCheckBox so that the colours reflect the options
        ' DisabilitaPartner has switched off. If it throws, the recolouring for this change is
        ' skipped.
        Me.oCleInsg.DisabilitaPartner()
      End If

      ' Worked case: clearing the box makes Checked False, so DisabilitaPartner runs and then this
      ' line. Checking it makes Checked True, so the If is skipped and only this line runs.
      ColoraCheckBox()

    Catch ex As Exception
      ' A throw from DisabilitaPartner leaves the box cleared. As with ckTb_mod4_11, the cascade
      ' reruns only when the box is checked again and then cleared once more.
      CLN__STD.GestError(ex, Me, "", Me.oApp.InfoError, Me.oApp.ErrorLogFile, True)
    End Try

  End Sub

  ''' <summary>
  ''' The modsup handlers only recolour. Clearing one of them switches nothing else off.
  ''' </summary>
  Public Overridable Sub ckTb_modsup_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modsup_1.CheckedChanged
    ' The modsup group runs from ckTb_modsup_1 to ckTb_modsup_30, each box with its own
    ' Overridable handler of this shape. A new box in the group needs both a WithEvents field and
    ' a handler that names it in Handles before its changes recolour anything.
    Try
      ColoraCheckBox()

    Catch ex As Exception
      CLN__STD.GestError(ex, Me, "", Me.oApp.InfoError, Me.oApp.ErrorLogFile, True)
    End Try
  End Sub

  Public Overridable Sub ckTb_modsup_2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modsup_2.CheckedChanged
    Try
      ColoraCheckBox()

    Catch ex As Exception
      CLN__STD.GestError(ex, Me, "", Me.oApp.InfoError, Me.oApp.ErrorLogFile, True)
    End Try
  End Sub

  Public Overridable Sub ckTb_modsup_3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modsup_3.CheckedChanged
    Try
      ColoraCheckBox()

    Catch ex As Exception
      CLN__STD.GestError(ex, Me, "", Me.oApp.InfoError, Me.oApp.ErrorLogFile, True)
    End Try
  End Sub

  Public Overridable Sub ckTb_modsup_4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modsup_4.CheckedChanged
    Try
      ColoraCheckBox()

    Catch ex As Exception
      CLN__STD.GestError(ex, Me, "", Me.oApp.InfoError, Me.oApp.ErrorLogFile, True)
    End Try
  End Sub

  Public Overridable Sub ckTb_modsup_5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modsup_5.CheckedChanged
    Try
      ColoraCheckBox()

    Catch ex As Exception
      CLN__STD.GestError(ex, Me, "", Me.oApp.InfoError, Me.oApp.ErrorLogFile, True)
    End Try
  End Sub

  ''' <summary>
  ''' Because the body never reads sender, the recolour does not depend on which box the Handles
  ''' clause names. The binding only matters when a derived form overrides this method by name,
  ''' because the override then applies to the box named in the clause.
  ''' </summary>
  Public Overridable Sub ckTb_modsup_6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modsup_6.CheckedChanged
    Try
      ColoraCheckBox()

    Catch ex As Exception
      CLN__STD.GestError(ex, Me, "", Me.oApp.InfoError, Me.oApp.ErrorLogFile, True)
    End Try
  End Sub

  Public Overridable Sub ckTb_modsup_7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modsup_7.CheckedChanged
    Try
      ColoraCheckBox()

    Catch ex As Exception
      CLN__STD.GestError(ex, Me, "", Me.oApp.InfoError, Me.oApp.ErrorLogFile, True)
    End Try
  End Sub

  Public Overridable Sub ckTb_modsup_8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modsup_8.CheckedChanged
    Try
      ColoraCheckBox()

    Catch ex As Exception
      CLN__STD.GestError(ex, Me, "", Me.oApp.InfoError, Me.oApp.ErrorLogFile, True)
    End Try
  End Sub

  Public Overridable Sub ckTb_modsup_9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modsup_9.CheckedChanged
    Try
      ColoraCheckBox()

    Catch ex As Exception
      CLN__STD.GestError(ex, Me, "", Me.oApp.InfoError, Me.oApp.ErrorLogFile, True)
    End Try
  End Sub

  Public Overridable Sub ckTb_modsup_10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modsup_10.CheckedChanged
    Try
      ColoraCheckBox()

    Catch ex As Exception
      CLN__STD.GestError(ex, Me, "", Me.oApp.InfoError, Me.oApp.ErrorLogFile, True)
    End Try
  End Sub

  ''' <summary>
  ''' When one action changes several wired boxes, each pass sees the boxes already changed but not
  ''' the later ones. Only the pass raised by the last change matches the final state.
  ''' </summary>
  Public Overridable Sub ckTb_modsup_11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modsup_11.CheckedChanged
    Try
      ColoraCheckBox()

    Catch ex As Exception
      CLN__STD.GestError(ex, Me, "", Me.oApp.InfoError, Me.oApp.ErrorLogFile, True)
    End Try
  End Sub

  Public Overridable Sub ckTb_modsup_12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modsup_12.CheckedChanged
    Try
      ColoraCheckBox()

    Catch ex As Exception
      CLN__STD.GestError(ex, Me, "", Me.oApp.InfoError, Me.oApp.ErrorLogFile, True)
    End Try
  End Sub

  Public Overridable Sub ckTb_modsup_13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modsup_13.CheckedChanged
    Try
      ColoraCheckBox()

    Catch ex As Exception
      CLN__STD.GestError(ex, Me, "", Me.oApp.InfoError, Me.oApp.ErrorLogFile, True)
    End Try
  End Sub

  Public Overridable Sub ckTb_modsup_14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modsup_14.CheckedChanged
    Try
      ColoraCheckBox()

    Catch ex As Exception
      CLN__STD.GestError(ex, Me, "", Me.oApp.InfoError, Me.oApp.ErrorLogFile, True)
    End Try
  End Sub

  Public Overridable Sub ckTb_modsup_15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modsup_15.CheckedChanged
    Try
      ColoraCheckBox()

    Catch ex As Exception
      CLN__STD.GestError(ex, Me, "", Me.oApp.InfoError, Me.oApp.ErrorLogFile, True)
    End Try
  End Sub

  Public Overridable Sub ckTb_modsup_16_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modsup_16.CheckedChanged
    Try
      ' An override that calls MyBase.ckTb_modsup_16_CheckedChanged gets the Try, the recolour and
      ' the error report in one step. An override that calls ColoraCheckBox alone must supply its
      ' own Try, or an exception would leave the event handler.
      ColoraCheckBox()

    Catch ex As Exception
      CLN__STD.GestError(ex, Me, "", Me.oApp.InfoError, Me.oApp.ErrorLogFile, True)
    End Try
  End Sub

  Public Overridable Sub ckTb_modsup_17_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modsup_17.CheckedChanged
    Try
      ColoraCheckBox()

    Catch ex As Exception
      CLN__STD.GestError(ex, Me, "", Me.oApp.InfoError, Me.oApp.ErrorLogFile, True)
    End Try

  End Sub

  Public Overridable Sub ckTb_modsup_18_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modsup_18.CheckedChanged
    Try
      ColoraCheckBox()

    Catch ex As Exception
      CLN__STD.GestError(ex, Me, "", Me.oApp.InfoError, Me.oApp.ErrorLogFile, True)
    End Try

  End Sub

  Public Overridable Sub ckTb_modsup_19_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modsup_19.CheckedChanged
    Try
      ColoraCheckBox()

    Catch ex As Exception
      CLN__STD.GestError(ex, Me, "", Me.oApp.InfoError, Me.oApp.ErrorLogFile, True)
    End Try
  End Sub

  Public Overridable Sub ckTb_modsup_20_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modsup_20.CheckedChanged
    Try
      ColoraCheckBox()

    Catch ex As Exception
      CLN__STD.GestError(ex, Me, "", Me.oApp.InfoError, Me.oApp.ErrorLogFile, True)
    End Try
  End Sub

  Public Overridable Sub ckTb_modsup_21_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modsup_21.CheckedChanged
    Try
      ColoraCheckBox()

    Catch ex As Exception
      CLN__STD.GestError(ex, Me, "", Me.oApp.InfoError, Me.oApp.ErrorLogFile, True)
    End Try
  End Sub

  Public Overridable Sub ckTb_modsup_22_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modsup_22.CheckedChanged
    Try
      ColoraCheckBox()

    Catch ex As Exception
      CLN__STD.GestError(ex, Me, "", Me.oApp.InfoError, Me.oApp.ErrorLogFile, True)
    End Try
  End Sub

  Public Overridable Sub ckTb_modsup_23_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modsup_23.CheckedChanged
    Try
      ColoraCheckBox()

    Catch ex As Exception
      CLN__STD.GestError(ex, Me, "", Me.oApp.InfoError, Me.oApp.ErrorLogFile, True)
    End Try
  End Sub

  Public Overridable Sub ckTb_modsup_24_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modsup_24.CheckedChanged
    Try
      ColoraCheckBox()

    Catch ex As Exception
      CLN__STD.GestError(ex, Me, "", Me.oApp.InfoError, Me.oApp.ErrorLogFile, True)
    End Try
  End Sub

  Public Overridable Sub ckTb_modsup_25_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modsup_25.CheckedChanged
    Try
      ColoraCheckBox()

    Catch ex As Exception
      CLN__STD.GestError(ex, Me, "", Me.oApp.InfoError, Me.oApp.ErrorLogFile, True)
    End Try
  End Sub

  Public Overridable Sub ckTb_modsup_26_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modsup_26.CheckedChanged
    Try
      ColoraCheckBox()

    Catch ex As Exception
      CLN__STD.GestError(ex, Me, "", Me.oApp.InfoError, Me.oApp.ErrorLogFile, True)
    End Try
  End Sub

  Public Overridable Sub ckTb_modsup_27_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modsup_27.CheckedChanged
    Try
      ColoraCheckBox()

    Catch ex As Exception
      CLN__STD.GestError(ex, Me, "", Me.oApp.InfoError, Me.oApp.ErrorLogFile, True)
    End Try
  End Sub

  Public Overridable Sub ckTb_modsup_28_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modsup_28.CheckedChanged
    Try
      ColoraCheckBox()

    Catch ex As Exception
      CLN__STD.GestError(ex, Me, "", Me.oApp.InfoError, Me.oApp.ErrorLogFile, True)
    End Try
  End Sub

  Public Overridable Sub ckTb_modsup_29_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modsup_29.CheckedChanged
    Try
      ColoraCheckBox()

    Catch ex As Exception
      CLN__STD.GestError(ex, Me, "", Me.oApp.InfoError, Me.oApp.ErrorLogFile, True)
    End Try
  End Sub

  Public Overridable Sub ckTb_modsup_30_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modsup_30.CheckedChanged
    Try
      ' ckTb_modsup_30 is the last modsup handler in this class. The group has no shared handler,
      ' so a box beyond it recolours nothing until a handler is written for it.
      ColoraCheckBox()

    Catch ex As Exception
      CLN__STD.GestError(ex, Me, "", Me.oApp.InfoError, Me.oApp.ErrorLogFile, True)
    End Try
  End Sub

  ''' <summary>
  ''' The same rule applies here: a change only recolours, with no cascade.
  ''' </summary>
  Public Overridable Sub ckTb_modsupext_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTb_modsupext_1.CheckedChanged
    ' ckTb_modsupext_1 is the only box of its group wired in this region. Its handler has the same
    ' shape as the modsup ones, so a change to that pattern needs mirroring here.
    Try
      ColoraCheckBox()

    Catch ex As Exception
      ' As in the handlers above, the error is reported and not rethrown. After a failed recolour
      ' the colours can lag behind the boxes until the next change to any wired box starts a fresh
      ' pass over the current state.
      CLN__STD.GestError(ex, Me, "", Me.oApp.InfoError, Me.oApp.ErrorLogFile, True)
    End Try

  End Sub
#End Region


#End Region

End Class
