' Part of the main window form for a football game: it keeps integer fields for a player's
' characteristics, a message string and some action state, and frees the form's components when it
' is disposed.
Imports System.Windows
Imports System.Media
Namespace Football_Game
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'Mentions
    Dim message As String '//////////////////REPONSE

    'Caractéristiques
    Dim Centre As Integer      ''''''Variables pour
    Dim Controle As Integer    ''''''stocker les
    Dim CoupFranc As Integer   ''''''valeurs des
    Dim Dribble As Integer     ''''''caractéristiques
    Dim Finition As Integer
    Dim Tete As Integer
    Dim Marquage As Integer

    Dim MauvaisPied As Integer
    Dim Passe As Integer
    Dim Penalty As Integer
    Dim Tacle As Integer
    Dim TirLointain As Integer

    Dim Appel As Integer
    Dim Placement As Integer
    Dim SangFroid As Integer
    Dim Vision As Integer

    Dim Acceleration As Integer
    Dim Detente As Integer
    Dim Endurance As Integer
    Dim Equilibre As Integer

    'Actions
    Dim Etape1 As Integer '//////////////PASSAGE 1/2/1
    Dim VarResultActions As Integer
    Dim AccelerationString As String

    ''' <summary>
    ''' The designer's InitializeComponent builds the form's controls, so it must run here before
    ''' any of them are used.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is still disposed even if releasing the
        ' components throws.
        Try
            ' Components are released only on an explicit Dispose, and are skipped when the
            ' container was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
End Namespace
