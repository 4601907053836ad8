<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents combo1 As System.Windows.Forms.ComboBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents GesZinsen As C1.Win.C1Input.C1TextBox
    Friend WithEvents GesMiete As C1.Win.C1Input.C1TextBox
    Friend WithEvents Gesgehalt As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents GewStVz As C1.Win.C1Input.C1TextBox
    Friend WithEvents SoliVz As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents KöstVorjahre As C1.Win.C1Input.C1TextBox
    Friend WithEvents KöstVz As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents groupbox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents AusschüttungEuro As C1.Win.C1Input.C1TextBox
    Friend WithEvents AusschüttungProz As C1.Win.C1Input.C1TextBox
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Körperschaftsteuerguthaben As C1.Win.C1Input.C1TextBox
    Friend WithEvents KöstVerlustvortrag As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Bilanzkorrektur As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents GewStab2008 As C1.Win.C1Input.C1TextBox
    Friend WithEvents GewStbis2007 As C1.Win.C1Input.C1TextBox
    Friend WithEvents H1 As C1.Win.C1Input.C1TextBox
    Friend WithEvents HinzuI As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Zwi1 As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Zinsfreibetrag As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents SummeH1 As C1.Win.C1Input.C1TextBox

    ''' <summary>
    ''' Starts as Nothing until a file name is stored in it.
    ''' </summary>
    Dim Dateiname As String
    ''' <summary>
    ''' Both amounts start at 0. Being fields, they keep the last stored value from one event to the
    ''' next until they are overwritten.
    ''' </summary>
    Dim Thesbetrag As Double
    Dim Nachbetrag As Double
    ''' <summary>
    ''' Starts at 0, which is also the first index of a zero-based list. Its initial value alone
    ''' therefore cannot separate a category never chosen from the first category chosen.
    ''' </summary>
    Dim Index1 As Integer   'Index1= Kategorie, Abfrage ob Kategorie neue ausgewählt wurde
    Dim index2 As Integer   'index2 =  Zeile
    Dim index3 As Integer  'index3 = Spalte
    ''' <summary>
    ''' Typed As Object so it can hold a value of any type. It starts as Nothing until a value is
    ''' stored.
    ''' </summary>
    Dim wertalt As Object
    Dim comboindexalt As Object 'speichert den alten Wert der Combobox
    ''' <summary>
    ''' Starts False, so the form counts as unchanged until some code sets it. It stays True across
    ''' events until it is cleared explicitly.
    ''' </summary>
    Dim datenänderung As Boolean 'Prüfen ob was geändert wurde
    Dim tb As TextBox 'speichert den alten Wert aufgerufenn in valueleave
    Dim tk As ComboBox 'Prüfung der position des Steuersatzes
    ''' <summary>
    ''' Starts at 0 and keeps the last stored value across calculations until it is overwritten.
    ''' </summary>
    Dim zinsschranke As Double

End Class
