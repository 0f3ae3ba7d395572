Namespace Football_Game
Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' Adds one point to the step 1 total.
    ''' </summary>
    Private Sub ButtonBonus_Click(sender As Object, e As EventArgs) Handles ButtonBonus.Click
        Etape1 += 1
        TextBoxEtape1.Text = Etape1
    End Sub

    ''' <summary>
    ''' Takes one point from the step 1 total.
    ''' </summary>
    Private Sub ButtonMalusMoinsUn_Click(sender As Object, e As EventArgs) Handles ButtonMalusMoinsUn.Click
        Etape1 -= 1
        TextBoxEtape1.Text = Etape1
    End Sub

    ''' <summary>
    ''' Doubles the step 1 total.
    ''' </summary>
    Private Sub ButtonFois2_Click(sender As Object, e As EventArgs) Handles ButtonFois2.Click
        Etape1 *= 2
        TextBoxEtape1.Text = Etape1
    End Sub

    ''' <summary>
    ''' Unticks the twenty skills and puts the step 1 total back to 0, whatever Bonus, Malus or x2
    ''' added to it.
    ''' </summary>
    Private Sub ButtonResetEtape1_Click(sender As Object, e As EventArgs) Handles ButtonResetEtape1.Click
        CheckBoxCentre.Checked = False
        CheckBoxControle.Checked = False
        CheckBoxCoupFranc.Checked = False
        CheckBoxDribble.Checked = False
        CheckBoxFinition.Checked = False
        CheckBoxTete.Checked = False
        CheckBoxMarquage.Checked = False
        CheckBoxMauvaisPied.Checked = False
        CheckBoxPasse.Checked = False
        CheckBoxPenalty.Checked = False
        CheckBoxTacle.Checked = False
        CheckBoxTirLointain.Checked = False
        CheckBoxAppel.Checked = False
        CheckBoxPlacement.Checked = False
        CheckBoxSangFroid.Checked = False
        CheckBoxVision.Checked = False
        CheckBoxAcceleration.Checked = False
        CheckBoxDetente.Checked = False
        CheckBoxEndurance.Checked = False
        CheckBoxEquilibre.Checked = False
        Etape1 = 0
        TextBoxEtape1.Text = Etape1
    End Sub

    ''' <summary>
    ''' Step 2: the step 1 total less the opponent's value (0 when there is no duel) is the most
    ''' the die may show for the action to succeed.
    ''' </summary>
    Private Sub ButtonValidActions_Click(sender As Object, e As EventArgs) Handles ButtonValidActions.Click
        VarResultActions = Etape1 - NumericEtape2.Value
        ResultActions.Text = VarResultActions
    End Sub

    ''' <summary>
    ''' Step 3: one ten-sided die, as ButtonLancerDé rolls it, succeeds when it shows at most the
    ''' step 2 result.
    ''' </summary>
    Private Sub ButtonDéActions_Click(sender As Object, e As EventArgs) Handles ButtonDéActions.Click
        Dim dice As New Random
        Dim roll As Integer = dice.Next(1, 11)
        ResultDéActions.Text = roll
        If roll <= VarResultActions Then
            Verdict.Text = "Réussite"
        Else
            Verdict.Text = "Échec"
        End If
    End Sub

    ''' <summary>
    ''' Two dice, drawn from one Random so that they do not share a seed, succeed when their sum is
    ''' at most the step 2 result.
    ''' </summary>
    Private Sub ButtonDéDoubleActions_Click(sender As Object, e As EventArgs) Handles ButtonDéDoubleActions.Click
        Dim dice As New Random
        Dim firstRoll As Integer = dice.Next(1, 11)
        Dim secondRoll As Integer = dice.Next(1, 11)
        ResultDéDoubleActions1.Text = firstRoll
        ResultDéDoubleActions2.Text = secondRoll
        If firstRoll + secondRoll <= VarResultActions Then
            VerdictDoubleDé.Text = "Réussite"
        Else
            VerdictDoubleDé.Text = "Échec"
        End If
    End Sub

    ''' <summary>
    ''' Clears steps 1 to 3 for the next action. The skill values, the malus boxes and the general
    ''' die stay as they are.
    ''' </summary>
    Private Sub ButtonNewAction_Click(sender As Object, e As EventArgs) Handles ButtonNewAction.Click
        ButtonResetEtape1_Click(sender, e)
        NumericEtape2.Value = 0
        VarResultActions = 0
        ResultActions.Text = ""
        ResultDéActions.Text = ""
        ResultDéDoubleActions1.Text = ""
        ResultDéDoubleActions2.Text = ""
        Verdict.Text = ""
        VerdictDoubleDé.Text = ""
    End Sub

    ''' <summary>
    ''' The mental malus takes one point from each mental skill copy while it is ticked. A skill
    ''' ticked in step 1 adds the value it has at the time of the tick.
    ''' </summary>
    Private Sub CheckBoxMalusMental_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxMalusMental.CheckedChanged
        If CheckBoxMalusMental.Checked = True Then
            Appel -= 1
            Placement -= 1
            SangFroid -= 1
            Vision -= 1
        End If
        If CheckBoxMalusMental.Checked = False Then
            Appel += 1
            Placement += 1
            SangFroid += 1
            Vision += 1
        End If
    End Sub

    ''' <summary>
    ''' The physical malus spares Endurance, which loses its point only through the passage 121
    ''' question that it shows while it is ticked.
    ''' </summary>
    Private Sub CheckBoxMalusPhysique_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxMalusPhysique.CheckedChanged
        If CheckBoxMalusPhysique.Checked = True Then
            Acceleration -= 1
            Detente -= 1
            Equilibre -= 1
            LabelPassage121.Visible = True
            CheckBoxPassage121.Visible = True
        End If
        If CheckBoxMalusPhysique.Checked = False Then
            Acceleration += 1
            Detente += 1
            Equilibre += 1
            CheckBoxPassage121.Checked = False
            LabelPassage121.Visible = False
            CheckBoxPassage121.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Ticked when the player sped up at passage 121: Endurance loses one point.
    ''' </summary>
    Private Sub CheckBoxPassage121_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxPassage121.CheckedChanged
        If CheckBoxPassage121.Checked = True Then
            Endurance -= 1
        End If
        If CheckBoxPassage121.Checked = False Then
            Endurance += 1
        End If
    End Sub

    ''' <summary>
    ''' Starts a new game on a fresh window, with the lists open again and the action area hidden.
    ''' </summary>
    Private Sub NouvellePartieToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NouvellePartieToolStripMenuItem.Click
        Application.Restart()
    End Sub

    ''' <summary>
    ''' Closing the main window ends the program.
    ''' </summary>
    Private Sub QuitterToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles QuitterToolStripMenuItem.Click
        Close()
    End Sub

End Class
End Namespace
