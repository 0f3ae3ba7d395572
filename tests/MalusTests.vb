''' <summary>
''' The malus boxes, the passage 121 question and the Fichier menu.
''' </summary>
Public Class MalusTests

    <Fact>
    Sub LeMalusMentalRetireUnPointAuxQualitesMentales()
        ' Without the malus, the five ticks total 9 + 7 + 3 + 8 + 6 = 33, with Centre staying at
        ' 6.
        Using f = Valider("Amateur", 6, "Appel", 9, "Placement", 7, "SangFroid", 3, "Vision", 8)
            Dim mentales = {"CheckBoxAppel", "CheckBoxPlacement", "CheckBoxSangFroid", "CheckBoxVision", "CheckBoxCentre"}
            Cocher(f, "CheckBoxMalusMental")
            ' A second Valider, now locked, does not copy the lists back over the malus.
            CliquerValider(f)
            For Each nom In mentales
                Cocher(f, nom)
            Next
            ' The malus brings the same five ticks down to 29, four points under the 33 counted
            ' once it is unticked.
            Assert.Equal("29", Texte(f, "TextBoxEtape1"))
            ' Reset clears the ticks before the malus is removed, so the recount starts from zero.
            Cliquer(f, "ButtonResetEtape1")
            Cocher(f, "CheckBoxMalusMental", False)
            For Each nom In mentales
                Cocher(f, nom)
            Next
            Assert.Equal("33", Texte(f, "TextBoxEtape1"))
        End Using
    End Sub

    <Fact>
    Sub LeMalusPhysiqueEpargneLEnduranceEtMontreLaQuestion121()
        ' Without the malus these four ticks total 8 + 7 + 8 + 5 = 28.
        Using f = Valider("Amateur", 6, "Acceleration", 8, "Detente", 7, "Endurance", 8, "Equilibre", 5)
            ' The passage 121 question stays hidden until the physical malus is ticked.
            Assert.False(f.Controls("CheckBoxPassage121").Visible)
            Cocher(f, "CheckBoxMalusPhysique")
            Assert.True(f.Controls("LabelPassage121").Visible)
            Assert.True(f.Controls("CheckBoxPassage121").Visible)
            Dim physiques = {"CheckBoxAcceleration", "CheckBoxDetente", "CheckBoxEndurance", "CheckBoxEquilibre"}
            For Each nom In physiques
                Cocher(f, nom)
            Next
            ' The malus takes one point from each box except Endurance: 7 + 6 + 8 + 4 = 25.
            Assert.Equal("25", Texte(f, "TextBoxEtape1"))
            Cliquer(f, "ButtonResetEtape1")
            Cocher(f, "CheckBoxMalusPhysique", False)
            Assert.False(f.Controls("LabelPassage121").Visible)
            For Each nom In physiques
                Cocher(f, nom)
            Next
            Assert.Equal("28", Texte(f, "TextBoxEtape1"))
        End Using
    End Sub

    <Fact>
    Sub LePassage121RetireUnPointALEndurance()
        Using f = Valider("Amateur", 6, "Acceleration", 8, "Endurance", 8)
            Cocher(f, "CheckBoxMalusPhysique")
            Cocher(f, "CheckBoxPassage121")
            Cocher(f, "CheckBoxEndurance")
            ' Endurance, spared by the physical malus alone, loses one point when passage 121 is
            ' also ticked: 8 − 1 = 7.
            Assert.Equal("7", Texte(f, "TextBoxEtape1"))
            Cliquer(f, "ButtonResetEtape1")
            ' Unticking the physical malus also unticks and hides the passage 121 box, so
            ' Endurance counts 8 again.
            Cocher(f, "CheckBoxMalusPhysique", False)
            Assert.False(CType(f.Controls("CheckBoxPassage121"), CheckBox).Checked)
            Assert.False(f.Controls("CheckBoxPassage121").Visible)
            Cocher(f, "CheckBoxEndurance")
            Assert.Equal("8", Texte(f, "TextBoxEtape1"))
        End Using
    End Sub

    <Fact>
    Sub QuitterFermeLaFenetre()
        ' No Using here, because the Quitter menu item itself disposes the form, as the last line
        ' asserts.
        Dim f = Valider("Amateur", 6)
        Dim fichier = CType(f.MainMenuStrip.Items("FichierToolStripMenuItem"), ToolStripMenuItem)
        fichier.DropDownItems("QuitterToolStripMenuItem").PerformClick()
        Assert.True(f.IsDisposed)
    End Sub

End Class
