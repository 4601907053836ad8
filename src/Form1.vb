<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend lets any code in the same assembly reach this control directly. WithEvents lets
    ''' methods in the partial class bind to its events with Handles combo1.Event. Assigning a
    ''' different ComboBox to the field moves those handlers to the new instance. Until an instance
    ''' is assigned, the field is Nothing, and reading any member throws NullReferenceException. A
    ''' ComboBox reports SelectedIndex -1 while nothing is selected, so index-based code must allow
    ''' for -1 as well as 0.
    ''' </summary>
    Friend WithEvents combo1 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' The order of these TabPage declarations has no effect on the order of the tabs on screen.
    ''' The display order comes only from the position of each page in the TabPages collection of
    ''' its TabControl.
    ''' </summary>
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' These three fields use C1TextBox from C1.Win.C1Input rather than the standard TextBox. Code
    ''' that reads or writes them must go through the members of that type, so replacing one with a
    ''' plain TextBox changes which members are available.
    ''' </summary>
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
    ''' <summary>
    ''' If RadioButton1 and RadioButton2 share a parent container and keep AutoCheck on, checking
    ''' one unchecks the other. Code can then read the choice from either Checked property alone.
    ''' </summary>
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
    Friend WithEvents HilfeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' A HelpProvider shows help only for controls that have been given help settings through it.
    ''' Controls without those settings get nothing from it when F1 is pressed.
    ''' </summary>
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents EinfügenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KopierenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AusschneidenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Only the choice the user makes in a PrintDialog is returned, through the DialogResult of
    ''' ShowDialog. The printing itself has to be done by other code using the dialog's settings.
    ''' </summary>
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    ''' <summary>
    ''' A ToolTip shows text only for controls registered with SetToolTip. Declaring the field alone
    ''' attaches no tip to any control.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    ''' <summary>
    ''' A ToolStripStatusLabel appears in the status bar only while it belongs to the Items
    ''' collection of a StatusStrip. Setting its Text changes nothing visible otherwise.
    ''' </summary>
    Friend WithEvents TTs As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButtonNeu As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButtonSpeichern As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' Because Berechnen is declared WithEvents, a method can bind to its Click event with Handles
    ''' Berechnen.Click. That lets the toolbar button and any menu item share one handler by listing
    ''' both in that clause.
    ''' </summary>
    Friend WithEvents Berechnen As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonDrucken As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' If one instance of each file dialog is kept in these fields, FileName keeps the last chosen
    ''' path from one ShowDialog call to the next unless code resets it. A Cancel result leaves the
    ''' path unchanged.
    ''' </summary>
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents DruckenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SpeichernUnterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RückgängigToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BearbeitenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BeendenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NeuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÖffnenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SpeichernToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    ''' <summary>
    ''' Tab pages are taken in the order of TabC.TabPages. The numbers in the page names are not
    ''' that order, so code that picks a page by index must not rely on the names.
    ''' </summary>
    Friend WithEvents TabC As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Hebesatz As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Gewverlustvortrag As C1.Win.C1Input.C1TextBox
    Friend WithEvents GesKürzung As C1.Win.C1Input.C1TextBox
    Friend WithEvents Hinzu As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents stfrErträge As C1.Win.C1Input.C1TextBox
    Friend WithEvents nabzBA As C1.Win.C1Input.C1TextBox
    Friend WithEvents Jahresüberschuss As C1.Win.C1Input.C1TextBox
    Friend WithEvents label60 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents H7E As C1.Win.C1Input.C1TextBox
    Friend WithEvents H6E As C1.Win.C1Input.C1TextBox
    Friend WithEvents H5E As C1.Win.C1Input.C1TextBox
    Friend WithEvents H4E As C1.Win.C1Input.C1TextBox
    Friend WithEvents H3E As C1.Win.C1Input.C1TextBox
    Friend WithEvents H2E As C1.Win.C1Input.C1TextBox
    Friend WithEvents H1E As C1.Win.C1Input.C1TextBox
    ''' <summary>
    ''' These Label fields sit between C1TextBox fields with matching numbers. Only the layout
    ''' settings of each control decide which box a label appears beside, not the order of these
    ''' declarations.
    ''' </summary>
    Friend WithEvents Fak7 As System.Windows.Forms.Label
    Friend WithEvents Fak6 As System.Windows.Forms.Label
    Friend WithEvents Fak5 As System.Windows.Forms.Label
    Friend WithEvents Fak4 As System.Windows.Forms.Label
    Friend WithEvents Fak3 As System.Windows.Forms.Label
    Friend WithEvents Fak2 As System.Windows.Forms.Label
    Friend WithEvents Fak1 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents H7 As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents H6 As C1.Win.C1Input.C1TextBox
    Friend WithEvents H5 As C1.Win.C1Input.C1TextBox
    Friend WithEvents H4 As C1.Win.C1Input.C1TextBox
    Friend WithEvents H3 As C1.Win.C1Input.C1TextBox
    Friend WithEvents H2 As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents HinzuII As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents sonstigeHinzu As C1.Win.C1Input.C1TextBox
    Friend WithEvents H8E As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents K5 As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents K1E As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents K8E As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents K7E As C1.Win.C1Input.C1TextBox
    Friend WithEvents K5E As C1.Win.C1Input.C1TextBox
    Friend WithEvents K4E As C1.Win.C1Input.C1TextBox
    Friend WithEvents K3E As C1.Win.C1Input.C1TextBox
    Friend WithEvents K2E As C1.Win.C1Input.C1TextBox
    Friend WithEvents K1 As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents Hebsatzzerlegung As C1.Win.C1Input.C1TextBox
    Friend WithEvents HS1 As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Proz6 As C1.Win.C1Input.C1TextBox
    Friend WithEvents VZ6 As C1.Win.C1Input.C1TextBox
    Friend WithEvents AL6 As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents VZ5 As C1.Win.C1Input.C1TextBox
    Friend WithEvents VZ4 As C1.Win.C1Input.C1TextBox
    Friend WithEvents VZ3 As C1.Win.C1Input.C1TextBox
    Friend WithEvents VZ2 As C1.Win.C1Input.C1TextBox
    Friend WithEvents VZ1 As C1.Win.C1Input.C1TextBox
    Friend WithEvents AL5 As C1.Win.C1Input.C1TextBox
    Friend WithEvents AL4 As C1.Win.C1Input.C1TextBox
    Friend WithEvents AL3 As C1.Win.C1Input.C1TextBox
    Friend WithEvents AL2 As C1.Win.C1Input.C1TextBox
    Friend WithEvents AL1 As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Proz5 As C1.Win.C1Input.C1TextBox
    Friend WithEvents Proz4 As C1.Win.C1Input.C1TextBox
    Friend WithEvents Proz3 As C1.Win.C1Input.C1TextBox
    Friend WithEvents Proz2 As C1.Win.C1Input.C1TextBox
    Friend WithEvents Proz1 As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents HS5 As C1.Win.C1Input.C1TextBox
    Friend WithEvents HS4 As C1.Win.C1Input.C1TextBox
    Friend WithEvents HS3 As C1.Win.C1Input.C1TextBox
    Friend WithEvents HS2 As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents Afa As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Zinsaufwand As C1.Win.C1Input.C1TextBox
    Friend WithEvents Zinsertrag As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents SoliVorjahre As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Kürzung As C1.Win.C1Input.C1TextBox
    ''' <summary>
    ''' C1FlexGrid counts fixed rows and columns in its Row and Col indices. With the default single
    ''' fixed row, the first data row has index 1, not 0.
    ''' </summary>
    Friend WithEvents EG As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents combo3 As System.Windows.Forms.ComboBox
    Friend WithEvents combo2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents EstVErlustvortrag As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents KorrSteuern As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label84 As System.Windows.Forms.Label
    ''' <summary>
    ''' The same indexing holds here. If an event handler stores a row or column of this grid in a
    ''' field, that number includes the fixed rows and columns.
    ''' </summary>
    Friend WithEvents fgEst As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents fg As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents combo4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents combo5 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Zinsenübrige As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents ZinsKap As C1.Win.C1Input.C1TextBox
    Friend WithEvents WKübrigeKSO As C1.Win.C1Input.C1TextBox
    Friend WithEvents übrigeKSO As C1.Win.C1Input.C1TextBox
    Friend WithEvents WKDiv As C1.Win.C1Input.C1TextBox
    Friend WithEvents DivÜbrige As C1.Win.C1Input.C1TextBox
    Friend WithEvents DivKap As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents WKübrigeZinsen As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Progeinkommen As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label90 As System.Windows.Forms.Label
    ''' <summary>
    ''' A C1PdfDocument is a component, not a visible control, so it does not have to be placed on
    ''' any tab page. WithEvents still lets handlers bind to its events.
    ''' </summary>
    Friend WithEvents C1PdfDocument1 As C1.C1Pdf.C1PdfDocument
    Friend WithEvents ToolStripExcel As System.Windows.Forms.ToolStripButton
    Friend WithEvents Export As System.Windows.Forms.ToolStripButton
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents antGewSteu As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents GSEMessbetrag As C1.Win.C1Input.C1TextBox
    Friend WithEvents GSE As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents BetGSE As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    ''' <summary>
    ''' SelectedIndex on this ComboBox is -1 while no entry is selected. Setting SelectedIndex in
    ''' code raises SelectedIndexChanged just as a user selection does, so a handler bound with
    ''' Handles also runs during programmatic updates.
    ''' </summary>
    Friend WithEvents combo10 As System.Windows.Forms.ComboBox
    Friend WithEvents HebsatzGSE As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents GewKorrektur As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents GSEvorGewSt As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Nübrige As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents NKap As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents SA As C1.Win.C1Input.C1TextBox
    Friend WithEvents sonstigeEinkünfte As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents VuVübrige As C1.Win.C1Input.C1TextBox
    Friend WithEvents VuVKap As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Nachversteuerungsbetrag As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ThesRücklage As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents LuF As C1.Win.C1Input.C1TextBox
    Friend WithEvents SArbeit As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Beteiligung As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents WKDivKap As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' If rb3 and rb4 share a container with AutoCheck on, they exclude each other. They are
    ''' separate from RadioButton1 and RadioButton2 as long as those two sit in a different
    ''' container.
    ''' </summary>
    Friend WithEvents rb4 As System.Windows.Forms.RadioButton
    Friend WithEvents rb3 As System.Windows.Forms.RadioButton
    Friend WithEvents EBITDA_Vortrag As C1.Win.C1Input.C1TextBox
    Friend WithEvents Zinsvortrag As C1.Win.C1Input.C1TextBox
    ''' <summary>
    ''' C1XLBook1 is a component with no visible surface. A workbook built in it reaches a file only
    ''' when code saves it.
    ''' </summary>
    Friend WithEvents C1XLBook1 As C1.C1Excel.C1XLBook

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
    ''' <summary>
    ''' Like Index1, index2 and index3 start at 0, which is also a valid first position. For grid
    ''' positions, 0 may point at a fixed row or column, so a stored 0 cannot be read as "nothing
    ''' recorded".
    ''' </summary>
    Dim index2 As Integer   'index2 =  Zeile
    Dim index3 As Integer  'index3 = Spalte
    ''' <summary>
    ''' Typed As Object so it can hold a value of any type. It starts as Nothing until a value is
    ''' stored.
    ''' </summary>
    Dim wertalt As Object
    ''' <summary>
    ''' Typing this field As Object lets it start as Nothing. A stored index 0 is therefore
    ''' different from never having stored a value, which the Integer fields above cannot show. An
    ''' Integer stored here is boxed, and comparing it with a new index needs a conversion back to
    ''' Integer or a late-bound comparison.
    ''' </summary>
    Dim comboindexalt As Object 'speichert den alten Wert der Combobox
    ''' <summary>
    ''' Starts False, so the form counts as unchanged until some code sets it. It stays True across
    ''' events until it is cleared explicitly.
    ''' </summary>
    Dim datenänderung As Boolean 'Prüfen ob was geändert wurde
    ''' <summary>
    ''' The field is declared without WithEvents, so no Handles clause can name it, and assigning a
    ''' control to it attaches no handlers. Its type is the standard TextBox, so it can hold a
    ''' control only if that control is a TextBox or derives from one.
    ''' </summary>
    Dim tb As TextBox 'speichert den alten Wert aufgerufenn in valueleave
    ''' <summary>
    ''' Also declared without WithEvents, so storing a ComboBox here adds no event binding. The
    ''' field holds a reference to the same control instance, so reading it later gives that
    ''' control's current state, not the values it had when it was stored.
    ''' </summary>
    Dim tk As ComboBox 'Prüfung der position des Steuersatzes
    ''' <summary>
    ''' Starts at 0 and keeps the last stored value across calculations until it is overwritten.
    ''' </summary>
    Dim zinsschranke As Double

End Class
