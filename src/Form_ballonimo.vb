' Declares a Windows Forms form whose constructor only builds its controls through
' InitializeComponent, which are then held in WithEvents fields so event handlers can attach with
' Handles clauses. Disposal releases the designer's component container before the base form runs
' its own cleanup. It also declares a 64-bit counter and an import of the Win32 PlaySound function
' for sound playback.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form_ballonimo
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on an explicit Dispose call (disposing True). When
            ' called from finalization the container is left alone, and a container that was never
            ' created is skipped.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placing this in Finally means the base form still releases its own resources even if
            ' disposing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods declared with Handles on these controls receive their events, and
    ''' assigning a new control to a field moves those handlers to it.
    ''' </summary>
    Friend WithEvents Niveau4DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Niveau5DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Niveau6DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label_image_score As System.Windows.Forms.Label
    Friend WithEvents Image_score As System.Windows.Forms.PictureBox
    Friend WithEvents Button_recommencer As System.Windows.Forms.Button
    Friend WithEvents Button_choisir_autre_niveau As System.Windows.Forms.Button
    Friend WithEvents Label_niveau1 As System.Windows.Forms.Label
    Friend WithEvents Label_niveau2 As System.Windows.Forms.Label
    Friend WithEvents Label_niveau3 As System.Windows.Forms.Label
    Friend WithEvents Label_niveau4 As System.Windows.Forms.Label
    Friend WithEvents Label_niveau5 As System.Windows.Forms.Label
    Friend WithEvents Label_niveau6 As System.Windows.Forms.Label
    Friend WithEvents VScrollBar1 As System.Windows.Forms.VScrollBar
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label_liste_notes6 As System.Windows.Forms.Label
    Friend WithEvents Label_liste_notes5 As System.Windows.Forms.Label
    Friend WithEvents Label_liste_notes4 As System.Windows.Forms.Label
    Friend WithEvents Label_liste_notes3 As System.Windows.Forms.Label
    Friend WithEvents Label_liste_notes2 As System.Windows.Forms.Label
    Friend WithEvents Label_liste_notes1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox

#Region "Variables et constantes"
    Private nb As Long

    ''' <summary>
    ''' Binds to the ANSI entry point PlaySoundA, so the name string is marshaled as ANSI, while
    ''' hModule and dwFlags pass as 32-bit integers.
    ''' </summary>
    Private Declare Function PlaySound Lib "winmm.dll" Alias "PlaySoundA" (ByVal lpszName As String, ByVal _
    hModule As Integer, ByVal dwFlags As Integer) As Integer
#End Region

End Class
