' Runs the setup phase of a dice-based football game and the first scoring step that follows it.
' ButtonValid_Click copies the twenty skill values chosen in the lists into form fields, sums them
' and checks the sum against the range of the checked difficulty. Only when the sum fits does it
' reveal the action controls and lock the setup controls. After that, each skill checkbox adds its
' copied value to the running Etape1 total when ticked and removes it when unticked, and shows the
' new sum in TextBoxEtape1. ButtonLancerDé_Click is a separate ten-sided die roll written to
' ResultDé.
Imports System.Diagnostics.Eventing
Imports System.IO.Enumeration
Imports System.Runtime.InteropServices.ComTypes
Imports System.Windows.Forms.VisualStyles.VisualStyleElement

Namespace Football_Game
Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' Checks the skill sheet against the chosen difficulty and, on success, opens the action
    ''' phase. Every path ends in a single message box whose text comes from the last branch that
    ''' set message.
    ''' </summary>
    Private Sub ButtonValid_Click(sender As Object, e As EventArgs) Handles ButtonValid.Click
        ' This default survives only when none of the three difficulty controls is checked,
        ' because each difficulty block overwrites message with either a success text or an
        ' out-of-range text.
        message = "Veuillez sélectionner un mode de jeu"

        ' Copies each list's current selection into a form field. The checkbox handlers below read
        ' these fields, not the lists, so the values they add and subtract are the ones captured
        ' at this click.
        Centre = ListCentre.SelectedItem
        Controle = ListControle.SelectedItem
        CoupFranc = ListCoupFranc.SelectedItem
        Dribble = ListDribble.SelectedItem
        Finition = ListFinition.SelectedItem
        Tete = ListTête.SelectedItem
        Marquage = ListMarquage.SelectedItem
        MauvaisPied = ListMauvaisPied.SelectedItem
        Passe = ListPasse.SelectedItem
        Penalty = ListPenalty.SelectedItem
        Tacle = ListTacle.SelectedItem
        TirLointain = ListTirLointain.SelectedItem
        Appel = ListAppel.SelectedItem
        Placement = ListPlacement.SelectedItem
        SangFroid = ListSangFroid.SelectedItem
        Vision = ListVision.SelectedItem
        Acceleration = ListAcceleration.SelectedItem
        Detente = ListDetente.SelectedItem
        Endurance = ListEndurance.SelectedItem
        Equilibre = ListEquilibre.SelectedItem

        ' The sum of all twenty copied skills decides which branch runs below. For example, twenty
        ' skills at 6 each give 120, which passes Amateur but is too high for both Professionnel
        ' and International.
        Dim total = Centre + Controle + CoupFranc + Dribble + Finition + Tete + Marquage + MauvaisPied + Passe + Penalty + Tacle +
            TirLointain + Appel + Placement + SangFroid + Vision + Acceleration + Detente + Endurance + Equilibre

        If Amateur.Checked = True Then
            ' Amateur accepts totals from 111 to 140 inclusive. The lower test is strict, so
            ' exactly 110 is rejected here while 140 passes.
            If total > 110 And total <= 140 Then
                message = "Le jeu peut commencer"
                ' Reveals the whole action phase: the step 1 checkboxes and total box, the step 2
                ' input, the dice buttons and their result fields, the verdict labels, the malus
                ' checkboxes and the extra action buttons. The same sequence is repeated in each
                ' difficulty branch, so a control added to this phase must be added to all three
                ' copies.
                LabelTitreActions.Visible = True
                LabelEtape1.Visible = True
                CheckBoxCentre.Visible = True
                CheckBoxControle.Visible = True
                CheckBoxCoupFranc.Visible = True
                CheckBoxDribble.Visible = True
                CheckBoxFinition.Visible = True
                CheckBoxTete.Visible = True
                CheckBoxMarquage.Visible = True
                CheckBoxMauvaisPied.Visible = True
                CheckBoxPasse.Visible = True
                CheckBoxPenalty.Visible = True
                CheckBoxTacle.Visible = True
                CheckBoxTirLointain.Visible = True
                CheckBoxAppel.Visible = True
                CheckBoxPlacement.Visible = True
                CheckBoxSangFroid.Visible = True
                CheckBoxVision.Visible = True
                CheckBoxAcceleration.Visible = True
                CheckBoxDetente.Visible = True
                CheckBoxEndurance.Visible = True
                CheckBoxEquilibre.Visible = True
                LabelEtape1Total.Visible = True
                TextBoxEtape1.Visible = True
                LabelEtape2.Visible = True
                NumericEtape2.Visible = True
                ButtonValidActions.Visible = True
                LabelResultActions.Visible = True
                ResultActions.Visible = True
                LabelEtape3.Visible = True
                ButtonDéActions.Visible = True
                ResultDéActions.Visible = True
                LabelDoubleDé.Visible = True
                ButtonDéDoubleActions.Visible = True
                ResultDéDoubleActions1.Visible = True
                ResultDéDoubleActions2.Visible = True
                LabelVerdict.Visible = True
                Verdict.Visible = True
                LabelVerdictDoubleDé.Visible = True
                VerdictDoubleDé.Visible = True
                LabelMalus.Visible = True
                CheckBoxMalusMental.Visible = True
                CheckBoxMalusPhysique.Visible = True
                ButtonNewAction.Visible = True
                ButtonBonus.Visible = True
                ButtonMalusMoinsUn.Visible = True
                ButtonFois2.Visible = True
                ButtonResetEtape1.Visible = True
                LabelNotAdverse.Visible = True
                ' Locking the lists and difficulty buttons freezes the skill values copied above,
                ' which the action checkboxes add and subtract later. If a list stayed editable,
                ' an untick could subtract a different value than the tick added. Valider is
                ' locked too, since a second click would copy the lists again over the malus
                ' points taken from the copies.
                ListCentre.Enabled = False
                ListControle.Enabled = False
                ListCoupFranc.Enabled = False
                ListDribble.Enabled = False
                ListFinition.Enabled = False
                ListTête.Enabled = False
                ListMarquage.Enabled = False
                ListMauvaisPied.Enabled = False
                ListPasse.Enabled = False
                ListPenalty.Enabled = False
                ListTacle.Enabled = False
                ListTirLointain.Enabled = False
                ListAppel.Enabled = False
                ListPlacement.Enabled = False
                ListSangFroid.Enabled = False
                ListVision.Enabled = False
                ListAcceleration.Enabled = False
                ListDetente.Enabled = False
                ListEndurance.Enabled = False
                ListEquilibre.Enabled = False
                Amateur.Enabled = False
                Professionnel.Enabled = False
                International.Enabled = False
                ButtonValid.Enabled = False
            ElseIf total <= 110 Then
                message = "Le total de vos skills doit être supérieur à 110, actuellement il est de " & total
            Else
                message = "Le total de vos skills ne doit pas excéder 140, actuellement il est de " & total
            End If
        End If

        ' This is a separate If, not an ElseIf. If more than one difficulty control were checked,
        ' every matching block would run: message would hold the text of the last one, and
        ' controls revealed by an earlier successful block would stay revealed.
        If Professionnel.Checked = True Then
            ' Professionnel accepts totals from 91 to 110 inclusive. A sum of 110 therefore passes
            ' here but fails under Amateur, and 90 fails here but passes under International.
            If total > 90 And total <= 110 Then
                message = "Le jeu peut commencer"
                ' Same reveal sequence as the Amateur branch. Keep the three copies in step.
                LabelTitreActions.Visible = True
                LabelEtape1.Visible = True
                CheckBoxCentre.Visible = True
                CheckBoxControle.Visible = True
                CheckBoxCoupFranc.Visible = True
                CheckBoxDribble.Visible = True
                CheckBoxFinition.Visible = True
                CheckBoxTete.Visible = True
                CheckBoxMarquage.Visible = True
                CheckBoxMauvaisPied.Visible = True
                CheckBoxPasse.Visible = True
                CheckBoxPenalty.Visible = True
                CheckBoxTacle.Visible = True
                CheckBoxTirLointain.Visible = True
                CheckBoxAppel.Visible = True
                CheckBoxPlacement.Visible = True
                CheckBoxSangFroid.Visible = True
                CheckBoxVision.Visible = True
                CheckBoxAcceleration.Visible = True
                CheckBoxDetente.Visible = True
                CheckBoxEndurance.Visible = True
                CheckBoxEquilibre.Visible = True
                LabelEtape1Total.Visible = True
                TextBoxEtape1.Visible = True
                LabelEtape2.Visible = True
                NumericEtape2.Visible = True
                ButtonValidActions.Visible = True
                LabelResultActions.Visible = True
                ResultActions.Visible = True
                LabelEtape3.Visible = True
                ButtonDéActions.Visible = True
                ResultDéActions.Visible = True
                LabelDoubleDé.Visible = True
                ButtonDéDoubleActions.Visible = True
                ResultDéDoubleActions1.Visible = True
                ResultDéDoubleActions2.Visible = True
                LabelVerdict.Visible = True
                Verdict.Visible = True
                LabelVerdictDoubleDé.Visible = True
                VerdictDoubleDé.Visible = True
                LabelMalus.Visible = True
                CheckBoxMalusMental.Visible = True
                CheckBoxMalusPhysique.Visible = True
                ButtonNewAction.Visible = True
                ButtonBonus.Visible = True
                ButtonMalusMoinsUn.Visible = True
                ButtonFois2.Visible = True
                ButtonResetEtape1.Visible = True
                LabelNotAdverse.Visible = True
                ' Same locking as in the Amateur branch, for the reason given there.
                ListCentre.Enabled = False
                ListControle.Enabled = False
                ListCoupFranc.Enabled = False
                ListDribble.Enabled = False
                ListFinition.Enabled = False
                ListTête.Enabled = False
                ListMarquage.Enabled = False
                ListMauvaisPied.Enabled = False
                ListPasse.Enabled = False
                ListPenalty.Enabled = False
                ListTacle.Enabled = False
                ListTirLointain.Enabled = False
                ListAppel.Enabled = False
                ListPlacement.Enabled = False
                ListSangFroid.Enabled = False
                ListVision.Enabled = False
                ListAcceleration.Enabled = False
                ListDetente.Enabled = False
                ListEndurance.Enabled = False
                ListEquilibre.Enabled = False
                Amateur.Enabled = False
                Professionnel.Enabled = False
                International.Enabled = False
                ButtonValid.Enabled = False
            ElseIf total <= 90 Then
                message = "Le total de vos skills doit être supérieur à 90, actuellement il est de " & total
            Else
                ' Reached only for totals from 111 upward.
                message = "Le total de vos skills ne doit pas excéder 110, actuellement il est de " & total
            End If
        End If

        ' International has only an upper bound. Any total up to 90 passes, however low, so this
        ' block has no "too low" message.
        If International.Checked = True Then
            If total <= 90 Then
                message = "Le jeu peut commencer"
                ' Same reveal sequence as the other two branches.
                LabelTitreActions.Visible = True
                LabelEtape1.Visible = True
                CheckBoxCentre.Visible = True
                CheckBoxControle.Visible = True
                CheckBoxCoupFranc.Visible = True
                CheckBoxDribble.Visible = True
                CheckBoxFinition.Visible = True
                CheckBoxTete.Visible = True
                CheckBoxMarquage.Visible = True
                CheckBoxMauvaisPied.Visible = True
                CheckBoxPasse.Visible = True
                CheckBoxPenalty.Visible = True
                CheckBoxTacle.Visible = True
                CheckBoxTirLointain.Visible = True
                CheckBoxAppel.Visible = True
                CheckBoxPlacement.Visible = True
                CheckBoxSangFroid.Visible = True
                CheckBoxVision.Visible = True
                CheckBoxAcceleration.Visible = True
                CheckBoxDetente.Visible = True
                CheckBoxEndurance.Visible = True
                CheckBoxEquilibre.Visible = True
                LabelEtape1Total.Visible = True
                TextBoxEtape1.Visible = True
                LabelEtape2.Visible = True
                NumericEtape2.Visible = True
                ButtonValidActions.Visible = True
                LabelResultActions.Visible = True
                ResultActions.Visible = True
                LabelEtape3.Visible = True
                ButtonDéActions.Visible = True
                ResultDéActions.Visible = True
                LabelDoubleDé.Visible = True
                ButtonDéDoubleActions.Visible = True
                ResultDéDoubleActions1.Visible = True
                ResultDéDoubleActions2.Visible = True
                LabelVerdict.Visible = True
                Verdict.Visible = True
                LabelVerdictDoubleDé.Visible = True
                VerdictDoubleDé.Visible = True
                LabelMalus.Visible = True
                CheckBoxMalusMental.Visible = True
                CheckBoxMalusPhysique.Visible = True
                ButtonNewAction.Visible = True
                ButtonBonus.Visible = True
                ButtonMalusMoinsUn.Visible = True
                ButtonFois2.Visible = True
                ButtonResetEtape1.Visible = True
                LabelNotAdverse.Visible = True
                ' Same locking as the other branches, so the copied fields stay fixed for the
                ' checkbox sums.
                ListCentre.Enabled = False
                ListControle.Enabled = False
                ListCoupFranc.Enabled = False
                ListDribble.Enabled = False
                ListFinition.Enabled = False
                ListTête.Enabled = False
                ListMarquage.Enabled = False
                ListMauvaisPied.Enabled = False
                ListPasse.Enabled = False
                ListPenalty.Enabled = False
                ListTacle.Enabled = False
                ListTirLointain.Enabled = False
                ListAppel.Enabled = False
                ListPlacement.Enabled = False
                ListSangFroid.Enabled = False
                ListVision.Enabled = False
                ListAcceleration.Enabled = False
                ListDetente.Enabled = False
                ListEndurance.Enabled = False
                ListEquilibre.Enabled = False
                Amateur.Enabled = False
                Professionnel.Enabled = False
                International.Enabled = False
                ButtonValid.Enabled = False
            Else
                ' Any total of 91 or more is rejected here; for example 95 gives "…actuellement il
                ' est de 95".
                message = "Le total de vos skills ne doit pas excéder 90, actuellement il est de " & total
            End If
        End If

        ' Shown exactly once per click, after all three blocks have had a chance to overwrite
        ' message. When a branch succeeds, the controls are already revealed and locked before the
        ' user sees the box.
        MessageBox.Show(message)
    End Sub

    ''' <summary>
    ''' Rolls a standalone die. Its value goes only to ResultDé, and no other handler here reads it.
    ''' </summary>
    Private Sub ButtonLancerDé_Click(sender As Object, e As EventArgs) Handles ButtonLancerDé.Click
        Dim dice As New Random
        ' Random.Next excludes its upper bound, so Next(1, 11) yields an integer from 1 to 10. The
        ' Integer is converted to text when it is assigned to Text.
        ResultDé.Text = dice.Next(1, 11)
    End Sub

    ''' <summary>
    ''' Keeps Etape1 in step with the ticked skills. Ticking adds the Centre value captured at
    ''' validation, and unticking subtracts the same value. Example: with Centre 7 and Dribble 5
    ''' both ticked, Etape1 grows by 12; unticking Centre leaves only the 5 from Dribble. Every
    ''' handler below follows this pattern with its own field.
    ''' </summary>
    Private Sub CheckBoxCentre_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxCentre.CheckedChanged
        ' Checked is a Boolean, so exactly one of the two blocks runs per event.
        If CheckBoxCentre.Checked = True Then
            Etape1 += Centre
            ' The box is refreshed in both branches, so after every change it shows the current
            ' Etape1.
            TextBoxEtape1.Text = Etape1
        End If
        ' CheckedChanged also fires when code sets Checked. Clearing a ticked box in code
        ' therefore subtracts its value exactly as a user untick would.
        If CheckBoxCentre.Checked = False Then
            Etape1 -= Centre
            TextBoxEtape1.Text = Etape1
        End If
    End Sub

    ''' <summary>
    ''' Controle follows the Centre pattern. The order in which boxes are ticked does not matter,
    ''' because each event only adds or removes its own value.
    ''' </summary>
    Private Sub CheckBoxControle_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxControle.CheckedChanged
        If CheckBoxControle.Checked = True Then
            ' Worked example: if Etape1 shows 12 and Controle is 6, ticking raises it to 18, and
            ' unticking later brings it back to 12.
            Etape1 += Controle
            TextBoxEtape1.Text = Etape1
        End If
        If CheckBoxControle.Checked = False Then
            Etape1 -= Controle
            TextBoxEtape1.Text = Etape1
        End If
    End Sub

    ''' <summary>
    ''' CoupFranc adds on tick and subtracts on untick, with the same symmetry as Centre.
    ''' </summary>
    Private Sub CheckBoxCoupFranc_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxCoupFranc.CheckedChanged
        If CheckBoxCoupFranc.Checked = True Then
            Etape1 += CoupFranc
            TextBoxEtape1.Text = Etape1
        End If
        If CheckBoxCoupFranc.Checked = False Then
            Etape1 -= CoupFranc
            TextBoxEtape1.Text = Etape1
        End If
    End Sub

    ''' <summary>
    ''' Dribble follows the same pattern. If all twenty boxes are ticked, Etape1 rises by the full
    ''' validated total, for example by 125 for a sheet that passed Amateur with 125.
    ''' </summary>
    Private Sub CheckBoxDribble_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxDribble.CheckedChanged
        If CheckBoxDribble.Checked = True Then
            Etape1 += Dribble
            TextBoxEtape1.Text = Etape1
        End If
        If CheckBoxDribble.Checked = False Then
            Etape1 -= Dribble
            TextBoxEtape1.Text = Etape1
        End If
    End Sub

    ''' <summary>
    ''' Finition adds on tick and subtracts on untick. Its contribution does not depend on any other
    ''' box.
    ''' </summary>
    Private Sub CheckBoxFinition_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxFinition.CheckedChanged
        If CheckBoxFinition.Checked = True Then
            Etape1 += Finition
            TextBoxEtape1.Text = Etape1
        End If
        If CheckBoxFinition.Checked = False Then
            Etape1 -= Finition
            TextBoxEtape1.Text = Etape1
        End If
    End Sub

    ''' <summary>
    ''' Tete follows the Centre pattern, using the value copied from ListTête.
    ''' </summary>
    Private Sub CheckBoxTete_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxTete.CheckedChanged
        If CheckBoxTete.Checked = True Then
            Etape1 += Tete
            TextBoxEtape1.Text = Etape1
        End If
        If CheckBoxTete.Checked = False Then
            Etape1 -= Tete
            TextBoxEtape1.Text = Etape1
        End If
    End Sub

    ''' <summary>
    ''' Marquage adds its copied value on tick and removes it on untick.
    ''' </summary>
    Private Sub CheckBoxMarquage_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxMarquage.CheckedChanged
        If CheckBoxMarquage.Checked = True Then
            Etape1 += Marquage
            TextBoxEtape1.Text = Etape1
        End If
        If CheckBoxMarquage.Checked = False Then
            Etape1 -= Marquage
            TextBoxEtape1.Text = Etape1
        End If
    End Sub

    ''' <summary>
    ''' MauvaisPied follows the same add and subtract rule, using the value copied at validation.
    ''' </summary>
    Private Sub CheckBoxMauvaisPied_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxMauvaisPied.CheckedChanged
        If CheckBoxMauvaisPied.Checked = True Then
            Etape1 += MauvaisPied
            TextBoxEtape1.Text = Etape1
        End If
        If CheckBoxMauvaisPied.Checked = False Then
            Etape1 -= MauvaisPied
            TextBoxEtape1.Text = Etape1
        End If
    End Sub

    ''' <summary>
    ''' Passe follows the Centre pattern. A value of 0 leaves Etape1 unchanged either way.
    ''' </summary>
    Private Sub CheckBoxPasse_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxPasse.CheckedChanged
        If CheckBoxPasse.Checked = True Then
            Etape1 += Passe
            TextBoxEtape1.Text = Etape1
        End If
        If CheckBoxPasse.Checked = False Then
            Etape1 -= Passe
            TextBoxEtape1.Text = Etape1
        End If
    End Sub

    ''' <summary>
    ''' Penalty adds its copied value on tick and removes it on untick.
    ''' </summary>
    Private Sub CheckBoxPenalty_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxPenalty.CheckedChanged
        If CheckBoxPenalty.Checked = True Then
            Etape1 += Penalty
            TextBoxEtape1.Text = Etape1
        End If
        If CheckBoxPenalty.Checked = False Then
            Etape1 -= Penalty
            TextBoxEtape1.Text = Etape1
        End If
    End Sub

    ''' <summary>
    ''' Tacle follows the same rule. Ticking and then unticking it with no other change returns
    ''' Etape1 to where it was.
    ''' </summary>
    Private Sub CheckBoxTacle_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxTacle.CheckedChanged
        If CheckBoxTacle.Checked = True Then
            Etape1 += Tacle
            TextBoxEtape1.Text = Etape1
        End If
        If CheckBoxTacle.Checked = False Then
            Etape1 -= Tacle
            TextBoxEtape1.Text = Etape1
        End If
    End Sub

    ''' <summary>
    ''' TirLointain adds on tick and subtracts on untick, using the value copied at validation.
    ''' </summary>
    Private Sub CheckBoxTirLointain_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxTirLointain.CheckedChanged
        If CheckBoxTirLointain.Checked = True Then
            Etape1 += TirLointain
            TextBoxEtape1.Text = Etape1
        End If
        If CheckBoxTirLointain.Checked = False Then
            Etape1 -= TirLointain
            TextBoxEtape1.Text = Etape1
        End If
    End Sub

    ''' <summary>
    ''' Appel follows the Centre pattern.
    ''' </summary>
    Private Sub CheckBoxAppel_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxAppel.CheckedChanged
        If CheckBoxAppel.Checked = True Then
            Etape1 += Appel
            TextBoxEtape1.Text = Etape1
        End If
        If CheckBoxAppel.Checked = False Then
            Etape1 -= Appel
            TextBoxEtape1.Text = Etape1
        End If
    End Sub

    ''' <summary>
    ''' Placement adds its copied value on tick and removes it on untick.
    ''' </summary>
    Private Sub CheckBoxPlacement_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxPlacement.CheckedChanged
        If CheckBoxPlacement.Checked = True Then
            Etape1 += Placement
            TextBoxEtape1.Text = Etape1
        End If
        If CheckBoxPlacement.Checked = False Then
            Etape1 -= Placement
            TextBoxEtape1.Text = Etape1
        End If
    End Sub

    ''' <summary>
    ''' SangFroid follows the same add and subtract rule.
    ''' </summary>
    Private Sub CheckBoxSangFroid_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxSangFroid.CheckedChanged
        If CheckBoxSangFroid.Checked = True Then
            Etape1 += SangFroid
            TextBoxEtape1.Text = Etape1
        End If
        If CheckBoxSangFroid.Checked = False Then
            Etape1 -= SangFroid
            TextBoxEtape1.Text = Etape1
        End If
    End Sub

    ''' <summary>
    ''' Vision adds on tick and subtracts on untick. For example, with Vision 8, a box showing 20
    ''' goes to 28 and back.
    ''' </summary>
    Private Sub CheckBoxVision_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxVision.CheckedChanged
        If CheckBoxVision.Checked = True Then
            Etape1 += Vision
            TextBoxEtape1.Text = Etape1
        End If
        If CheckBoxVision.Checked = False Then
            Etape1 -= Vision
            TextBoxEtape1.Text = Etape1
        End If
    End Sub

    ''' <summary>
    ''' Same add-on-tick and subtract-on-untick rule as Centre, applied to Acceleration.
    ''' </summary>
    Private Sub CheckBoxAcceleration_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxAcceleration.CheckedChanged
        If CheckBoxAcceleration.Checked = True Then
            Etape1 += Acceleration
            TextBoxEtape1.Text = Etape1
        End If
        ' Unticking removes only the Acceleration value, so the contributions of the other ticked
        ' skills stay in Etape1.
        If CheckBoxAcceleration.Checked = False Then
            Etape1 -= Acceleration
            TextBoxEtape1.Text = Etape1
        End If
    End Sub

    ''' <summary>
    ''' Same add-on-tick and subtract-on-untick rule as Centre, applied to Detente.
    ''' </summary>
    Private Sub CheckBoxDetente_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxDetente.CheckedChanged
        If CheckBoxDetente.Checked = True Then
            Etape1 += Detente
            TextBoxEtape1.Text = Etape1
        End If
        ' Removes exactly the Detente value that the tick added, because the field has not changed
        ' since validation.
        If CheckBoxDetente.Checked = False Then
            Etape1 -= Detente
            TextBoxEtape1.Text = Etape1
        End If
    End Sub

    ''' <summary>
    ''' Same add-on-tick and subtract-on-untick rule as Centre, applied to Endurance.
    ''' </summary>
    Private Sub CheckBoxEndurance_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxEndurance.CheckedChanged
        If CheckBoxEndurance.Checked = True Then
            Etape1 += Endurance
            TextBoxEtape1.Text = Etape1
        End If
        ' Unticking takes away only Endurance; the other ticked skills still count toward the
        ' shown total.
        If CheckBoxEndurance.Checked = False Then
            Etape1 -= Endurance
            TextBoxEtape1.Text = Etape1
        End If
    End Sub

    ''' <summary>
    ''' Same add-on-tick and subtract-on-untick rule as Centre, applied to Equilibre.
    ''' </summary>
    Private Sub CheckBoxEquilibre_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxEquilibre.CheckedChanged
        If CheckBoxEquilibre.Checked = True Then
            Etape1 += Equilibre
            TextBoxEtape1.Text = Etape1
        End If
        ' This is the last handler of the pattern. With all twenty boxes unticked again, Etape1
        ' returns to the value it had before the first tick.
        If CheckBoxEquilibre.Checked = False Then
            Etape1 -= Equilibre
            TextBoxEtape1.Text = Etape1
        End If
    End Sub

End Class
End Namespace
