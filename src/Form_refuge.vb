' A partial Windows Forms class that declares the form's labels, one timer and one button, plus a
' Greek paragraph on EU aims and values and a counter starting at zero. The constructor calls
' InitializeComponent to build the controls. Dispose releases the component container before the
' base form cleanup.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form_refuge
    Inherits System.Windows.Forms.Form

    'Απαιτείται από το Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses in this class attach to these controls' events. Friend
    ''' exposes them to the rest of the assembly.
    ''' </summary>
    Friend WithEvents lbl_answer1 As System.Windows.Forms.Label
    Friend WithEvents lbl_answer2 As System.Windows.Forms.Label
    Friend WithEvents lbl_answer3 As System.Windows.Forms.Label
    Friend WithEvents lbl_hint1 As System.Windows.Forms.Label
    Friend WithEvents Timer2_startgame_lbl As System.Windows.Forms.Label
    Friend WithEvents Correct_lbl As System.Windows.Forms.Label
    Friend WithEvents Timer5_falseblink_lbl As System.Windows.Forms.Label
    ''' <summary>
    ''' This is the only Timer field here; its Tick event can be handled through WithEvents.
    ''' </summary>
    Friend WithEvents Timer6_correctblink As System.Windows.Forms.Timer
    Friend WithEvents Timer6_correctblink_lbl As System.Windows.Forms.Label
    Friend WithEvents Value1_solved_lbl As System.Windows.Forms.Label
    Friend WithEvents Value2_solved_lbl As System.Windows.Forms.Label
    Friend WithEvents Value3_solved_lbl As System.Windows.Forms.Label
    Friend WithEvents Value4_solved_lbl As System.Windows.Forms.Label
    Friend WithEvents Value5_solved_lbl As System.Windows.Forms.Label
    Friend WithEvents Value6_solved_lbl As System.Windows.Forms.Label
    Friend WithEvents Value7_solved_lbl As System.Windows.Forms.Label
    Friend WithEvents Value8_solved_lbl As System.Windows.Forms.Label
    Friend WithEvents Value9_solved_lbl As System.Windows.Forms.Label
    Friend WithEvents Value10_solved_lbl As System.Windows.Forms.Label
    Friend WithEvents Value11_solved_lbl As System.Windows.Forms.Label
    Friend WithEvents Value12_solved_lbl As System.Windows.Forms.Label
    Friend WithEvents VathmologiaPlus_lbl As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button

    ''' <summary>
    ''' Class-level Dim makes this a Private field, set once for each form instance.
    ''' </summary>
    Dim intro_info As String = "Οι στόχοι και οι αξίες της ΕΕ καθορίζονται στη Συνθήκη της Λισαβόνας και στον Χάρτη των Θεμελιωδών Δικαιωμάτων της ΕΕ. Η Ένωση βασίζεται σε αξίες κοινές στα τα κράτη μέλη εντός μιας κοινωνίας που χαρακτηρίζεται από τον πλουραλισμό, την απαγόρευση των διακρίσεων, την ανοχή, τη δικαιοσύνη, την αλληλεγγύη και την ισότητα."
    Dim typewriting_count As Integer = 0

    ''' <summary>
    ''' Field initializers run before InitializeComponent, so intro_info and typewriting_count
    ''' already hold their values when the controls are built.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Η Form αντικαθιστά τη μέθοδο Dispose για εκκαθάριση της λίστας των στοιχείων.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' When disposing is False the call comes from finalization, and managed objects must
            ' not be touched.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Inside Finally, the base cleanup still runs if components.Dispose throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
