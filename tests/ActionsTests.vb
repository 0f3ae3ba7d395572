''' <summary>
''' The action area after Valider: step 1 ticks and buttons, step 2, the dice and a new action.
''' </summary>
Public Class ActionsTests

    <Fact>
    Sub LesQualitesPhysiquesSAjoutentEtSeRetirent()
        ' Only the four physical lists get their own values; every other list stays at 6.
        Using f = Valider("Amateur", 6, "Acceleration", 8, "Detente", 7, "Endurance", 9, "Equilibre", 2)
            Cocher(f, "CheckBoxAcceleration")
            ' Each tick adds its list's value to the step 1 total: 8, then 8 + 7 = 15, 15 + 9 = 24
            ' and 24 + 2 = 26.
            Assert.Equal("8", Texte(f, "TextBoxEtape1"))
            Cocher(f, "CheckBoxDetente")
            Assert.Equal("15", Texte(f, "TextBoxEtape1"))
            Cocher(f, "CheckBoxEndurance")
            Assert.Equal("24", Texte(f, "TextBoxEtape1"))
            Cocher(f, "CheckBoxEquilibre")
            Assert.Equal("26", Texte(f, "TextBoxEtape1"))
            ' Unticking takes the same values off again, 26 − 7 − 2 − 9 = 8, so only Acceleration
            ' is left in the total.
            Cocher(f, "CheckBoxDetente", False)
            Cocher(f, "CheckBoxEquilibre", False)
            Cocher(f, "CheckBoxEndurance", False)
            Assert.Equal("8", Texte(f, "TextBoxEtape1"))
        End Using
    End Sub

    <Fact>
    Sub BonusMalusEtFois2ChangentLeTotal()
        Using f = Valider("Amateur", 6, "Acceleration", 8)
            Cocher(f, "CheckBoxAcceleration")
            ' The buttons act on the running total in the order clicked: 8 + 1 = 9, doubled to 18,
            ' then 18 − 1 = 17.
            Cliquer(f, "ButtonBonus")
            Assert.Equal("9", Texte(f, "TextBoxEtape1"))
            Cliquer(f, "ButtonFois2")
            Assert.Equal("18", Texte(f, "TextBoxEtape1"))
            Cliquer(f, "ButtonMalusMoinsUn")
            Assert.Equal("17", Texte(f, "TextBoxEtape1"))
        End Using
    End Sub

    <Fact>
    Sub ResetDecocheToutEtRemetLeTotalAZero()
        Using f = Valider("Amateur", 6)
            ' Ticks every box that Valider has made visible, so the reset below has all of them to
            ' clear.
            For Each c As Control In f.Controls
                If TypeOf c Is CheckBox AndAlso c.Visible Then CType(c, CheckBox).Checked = True
            Next
            Cliquer(f, "ButtonBonus")
            Cliquer(f, "ButtonResetEtape1")
            Assert.Equal("0", Texte(f, "TextBoxEtape1"))
            ' The two malus boxes are left out of this check, as the reset is not asserted to
            ' untick them.
            For Each c As Control In f.Controls
                If TypeOf c Is CheckBox AndAlso c.Name <> "CheckBoxMalusMental" AndAlso c.Name <> "CheckBoxMalusPhysique" Then
                    Assert.False(CType(c, CheckBox).Checked, c.Name)
                End If
            Next
            ' A fresh tick after the reset counts from zero, giving just Centre's 6.
            Cocher(f, "CheckBoxCentre")
            Assert.Equal("6", Texte(f, "TextBoxEtape1"))
        End Using
    End Sub

    <Fact>
    Sub ValiderLEtape2RetireLaValeurDeLAdversaire()
        Using f = Valider("Amateur", 6, "Centre", 9)
            Cocher(f, "CheckBoxCentre")
            ' Clicking ButtonValidActions takes the opponent's value in step 2 off the ticked
            ' total: 9 − 4 = 5.
            CType(f.Controls("NumericEtape2"), NumericUpDown).Value = 4
            Cliquer(f, "ButtonValidActions")
            Assert.Equal("5", Texte(f, "ResultActions"))
        End Using
    End Sub

    <Fact>
    Sub LeDeDeLActionReussitQuandIlNeDepassePasLeResultat()
        Using f = Valider("Amateur", 6, "Centre", 10)
            ' Before any action is validated, every face from 1 to 10 is judged a failure.
            Cliquer(f, "ButtonDéActions")
            Face(f, "ResultDéActions")
            Assert.Equal("Échec", Texte(f, "Verdict"))
            Cocher(f, "CheckBoxCentre")
            ' With Centre ticked and step 2 left at 0 the result is 10, so every face from 1 to 10
            ' succeeds.
            Cliquer(f, "ButtonValidActions")
            Cliquer(f, "ButtonDéActions")
            Face(f, "ResultDéActions")
            Assert.Equal("Réussite", Texte(f, "Verdict"))
            ' An opponent of 5 leaves 10 − 5 = 5, so success now depends on the face being at most
            ' 5.
            CType(f.Controls("NumericEtape2"), NumericUpDown).Value = 5
            Cliquer(f, "ButtonValidActions")
            Cliquer(f, "ButtonDéActions")
            Assert.Equal(If(Face(f, "ResultDéActions") <= 5, "Réussite", "Échec"), Texte(f, "Verdict"))
        End Using
    End Sub

    <Fact>
    Sub LeDoubleDeReussitQuandLaSommeNeDepassePasLeResultat()
        Using f = Valider("Amateur", 6, "Centre", 10, "Dribble", 10)
            Cliquer(f, "ButtonDéDoubleActions")
            Face(f, "ResultDéDoubleActions1")
            Face(f, "ResultDéDoubleActions2")
            Assert.Equal("Échec", Texte(f, "VerdictDoubleDé"))
            Cocher(f, "CheckBoxCentre")
            Cocher(f, "CheckBoxDribble")
            ' Centre and Dribble give 10 + 10 = 20, the highest sum two dice can reach, so the
            ' pair always succeeds.
            Cliquer(f, "ButtonValidActions")
            Cliquer(f, "ButtonDéDoubleActions")
            Assert.Equal("Réussite", Texte(f, "VerdictDoubleDé"))
            ' An opponent of 9 leaves 20 − 9 = 11, and the pair succeeds when its two faces add up
            ' to 11 or less.
            CType(f.Controls("NumericEtape2"), NumericUpDown).Value = 9
            Cliquer(f, "ButtonValidActions")
            Cliquer(f, "ButtonDéDoubleActions")
            Dim somme = Face(f, "ResultDéDoubleActions1") + Face(f, "ResultDéDoubleActions2")
            Assert.Equal(If(somme <= 11, "Réussite", "Échec"), Texte(f, "VerdictDoubleDé"))
        End Using
    End Sub

    <Fact>
    Sub UneNouvelleActionEfface()
        Using f = Valider("Amateur", 6, "Centre", 10, "Dribble", 10)
            ' The malus and the general die are set first so the test can show that a new action
            ' leaves both alone.
            Cocher(f, "CheckBoxMalusMental")
            Cliquer(f, "ButtonLancerDé")
            Dim deGeneral = Texte(f, "ResultDé")
            Cocher(f, "CheckBoxCentre")
            Cocher(f, "CheckBoxDribble")
            CType(f.Controls("NumericEtape2"), NumericUpDown).Value = 2
            Cliquer(f, "ButtonValidActions")
            Cliquer(f, "ButtonDéActions")
            Cliquer(f, "ButtonDéDoubleActions")
            Cliquer(f, "ButtonNewAction")
            For Each nom In {"ResultActions", "ResultDéActions", "ResultDéDoubleActions1", "ResultDéDoubleActions2", "Verdict", "VerdictDoubleDé"}
                Assert.Equal("", Texte(f, nom))
            Next
            Assert.Equal("0", Texte(f, "TextBoxEtape1"))
            Assert.False(CType(f.Controls("CheckBoxCentre"), CheckBox).Checked)
            Assert.Equal(0D, CType(f.Controls("NumericEtape2"), NumericUpDown).Value)
            Assert.True(CType(f.Controls("CheckBoxMalusMental"), CheckBox).Checked)
            Assert.Equal(deGeneral, Texte(f, "ResultDé"))
            ' With the result emptied, the die fails again as it did before any validation.
            Cliquer(f, "ButtonDéActions")
            Assert.Equal("Échec", Texte(f, "Verdict"))
        End Using
    End Sub

End Class
