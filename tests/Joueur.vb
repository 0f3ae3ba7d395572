''' <summary>
''' Plays a shown Form1 through its controls, found by their names, as a player does.
''' </summary>
Friend Module Joueur

    ''' <summary>
    ''' Shows a new Form1, puts every skill list at the value chaque except the pairs given in
    ''' autres (list name without "List", value), checks the mode when one is named and clicks
    ''' Valider.
    ''' </summary>
    Function Valider(mode As String, chaque As Integer, ParamArray autres() As Object) As Form1
        Dim f As New Form1
        f.Show()
        For Each c As Control In f.Controls
            If TypeOf c Is ComboBox Then CType(c, ComboBox).SelectedIndex = chaque - 1
        Next
        For i = 0 To autres.Length - 1 Step 2
            CType(f.Controls("List" & autres(i)), ComboBox).SelectedIndex = autres(i + 1) - 1
        Next
        If mode <> "" Then CType(f.Controls(mode), RadioButton).Checked = True
        CliquerValider(f)
        Return f
    End Function

    ''' <summary>
    ''' Clicks Valider. A timer started before the click closes the message box that it opens.
    ''' </summary>
    Sub CliquerValider(f As Form1)
        Dim fermeture As New Timer With {.Interval = 100}
        AddHandler fermeture.Tick,
            Sub()
                For Each boite As Form In Application.OpenForms
                    If boite IsNot f Then
                        fermeture.Stop()
                        boite.Close()
                        Exit For
                    End If
                Next
            End Sub
        fermeture.Start()
        Cliquer(f, "ButtonValid")
        fermeture.Dispose()
    End Sub

    Sub Cocher(f As Form1, nom As String, Optional coche As Boolean = True)
        CType(f.Controls(nom), CheckBox).Checked = coche
    End Sub

    Sub Cliquer(f As Form1, nom As String)
        CType(f.Controls(nom), Button).PerformClick()
    End Sub

    Function Texte(f As Form1, nom As String) As String
        Return f.Controls(nom).Text
    End Function

    ''' <summary>
    ''' Checks that a box shows a die's face, a whole number from 1 to 10, and returns it.
    ''' </summary>
    Function Face(f As Form1, nom As String) As Integer
        Dim valeur = Integer.Parse(Texte(f, nom))
        Assert.InRange(valeur, 1, 10)
        Return valeur
    End Function

End Module
