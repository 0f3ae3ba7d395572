''' <summary>
''' The skill sheet: Valider against the modes, the step 1 ticks and the general die.
''' </summary>
Public Class FeuilleTests

    ''' <summary>
    ''' Each mode accepts exactly one of the per-list values tried here (Amateur 6, Professionnel 5,
    ''' International 4) and rejects its neighbours; with no mode checked nothing opens.
    ''' </summary>
    <Theory>
    <InlineData("Amateur", 6, True)>
    <InlineData("Amateur", 5, False)>
    <InlineData("Amateur", 8, False)>
    <InlineData("Professionnel", 5, True)>
    <InlineData("Professionnel", 4, False)>
    <InlineData("Professionnel", 6, False)>
    <InlineData("International", 4, True)>
    <InlineData("International", 5, False)>
    <InlineData("", 6, False)>
    Sub ValiderOuvreLesActionsQuandLeTotalEntreDansLeMode(mode As String, chaque As Integer, ouvert As Boolean)
        Using f = Valider(mode, chaque)
            ' Once accepted, the action boxes appear while the lists, the Amateur button and
            ' Valider itself are locked; a refusal leaves it the other way round.
            Assert.Equal(ouvert, f.Controls("CheckBoxCentre").Visible)
            Assert.Equal(Not ouvert, f.Controls("ListCentre").Enabled)
            Assert.Equal(Not ouvert, f.Controls("Amateur").Enabled)
            Assert.Equal(Not ouvert, f.Controls("ButtonValid").Enabled)
        End Using
    End Sub

    <Fact>
    Sub CocherUneQualiteAjouteSaValeurEtLaDecocherLaRetire()
        Using f = Valider("Amateur", 6, "Centre", 7, "Dribble", 5)
            Cocher(f, "CheckBoxCentre")
            Cocher(f, "CheckBoxDribble")
            ' Both ticked give 7 + 5 = 12, and unticking Centre leaves Dribble's 5.
            Assert.Equal("12", Texte(f, "TextBoxEtape1"))
            Cocher(f, "CheckBoxCentre", False)
            Assert.Equal("5", Texte(f, "TextBoxEtape1"))
        End Using
    End Sub

    <Fact>
    Sub LeDeGeneralMontreUnNombreDeUnADix()
        ' The general die works on a fresh form, before any Valider.
        Using f As New Form1
            f.Show()
            Cliquer(f, "ButtonLancerDé")
            Face(f, "ResultDé")
        End Using
    End Sub

End Class
