' Declares, for one part of the partial Form2 window class, its Windows Forms controls and the
' form-level working values its code shares. The DesignerGenerated attribute marks the class as
' maintained by the Windows Forms designer. Every control field except ToolTip1 is declared Friend
' WithEvents, so handlers written with Handles clauses attach to it automatically. Six picture
' groups and five label groups are VB6-compatibility control arrays, so one handler can serve
' several controls and tell them apart by index. The plain Dim fields at the end keep numbers and
' flags alive between calls, so any method of the class can read what another stored.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form2
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Public rather than Friend, so code outside this assembly can reach the tooltip. It is not
    ''' WithEvents, so Handles clauses cannot name it.
    ''' </summary>
    Public ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' With WithEvents, assigning a new control to this field moves every Handles-wired handler to
    ''' the new instance, and setting it to Nothing detaches them.
    ''' </summary>
    Friend WithEvents Check1 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' TextBoxNumeric is a type of this project rather than a framework control. Several input
    ''' fields use it, and code that reads them must go by that type's members, not only those of
    ''' TextBox.
    ''' </summary>
    Friend WithEvents Text9 As TextBoxNumeric
    Friend WithEvents Text4 As TextBoxNumeric
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents _Label15_12 As System.Windows.Forms.Label
    Friend WithEvents _Label15_9 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents _Label9_0 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Frame5 As System.Windows.Forms.GroupBox
    Friend WithEvents Text20 As TextBoxNumeric
    Friend WithEvents _Label15_13 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Frame1 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Unlike the input fields declared around it, this one is a plain TextBox, so it gets no
    ''' behaviour that TextBoxNumeric adds.
    ''' </summary>
    Friend WithEvents Text2 As System.Windows.Forms.TextBox
    Friend WithEvents Text3 As TextBoxNumeric
    Friend WithEvents Text5 As TextBoxNumeric
    Friend WithEvents _Label15_11 As System.Windows.Forms.Label
    Friend WithEvents _Label15_10 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Frame4 As System.Windows.Forms.GroupBox
    Friend WithEvents Text7 As TextBoxNumeric
    Friend WithEvents Text15 As TextBoxNumeric
    Friend WithEvents Text8 As TextBoxNumeric
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Frame3 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The Command_ buttons carry two-digit suffixes. Suffixes such as 12, 13, 32, 51, 61, 62, 71
    ''' and 72 also appear on Licht_ picture boxes, but nothing in these declarations ties a button
    ''' to a picture box.
    ''' </summary>
    Friend WithEvents Command_02 As System.Windows.Forms.Button
    Friend WithEvents Command_01 As System.Windows.Forms.Button
    Friend WithEvents Text22 As TextBoxNumeric
    Friend WithEvents Text21 As TextBoxNumeric
    Friend WithEvents Command_03 As System.Windows.Forms.Button
    Friend WithEvents Option2 As System.Windows.Forms.RadioButton
    Friend WithEvents Option1 As System.Windows.Forms.RadioButton
    Friend WithEvents Frame2 As System.Windows.Forms.GroupBox
    Friend WithEvents Command_04 As System.Windows.Forms.Button
    Friend WithEvents Command_05 As System.Windows.Forms.Button
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents _Label15_8 As System.Windows.Forms.Label
    Friend WithEvents _Label31_3 As System.Windows.Forms.Label
    Friend WithEvents _Label15_7 As System.Windows.Forms.Label
    Friend WithEvents _Label15_6 As System.Windows.Forms.Label
    Friend WithEvents _Label31_2 As System.Windows.Forms.Label
    Friend WithEvents _Label15_5 As System.Windows.Forms.Label
    Friend WithEvents _Label15_4 As System.Windows.Forms.Label
    Friend WithEvents _Label31_1 As System.Windows.Forms.Label
    Friend WithEvents _Label15_3 As System.Windows.Forms.Label
    Friend WithEvents _Label15_2 As System.Windows.Forms.Label
    Friend WithEvents _Label31_0 As System.Windows.Forms.Label
    Friend WithEvents _Label30_6 As System.Windows.Forms.Label
    Friend WithEvents _Label30_5 As System.Windows.Forms.Label
    Friend WithEvents _Label30_4 As System.Windows.Forms.Label
    Friend WithEvents _Label30_3 As System.Windows.Forms.Label
    Friend WithEvents _Label30_2 As System.Windows.Forms.Label
    Friend WithEvents _Label30_1 As System.Windows.Forms.Label
    Friend WithEvents _Label29_6 As System.Windows.Forms.Label
    Friend WithEvents _Label29_5 As System.Windows.Forms.Label
    Friend WithEvents _Label29_4 As System.Windows.Forms.Label
    Friend WithEvents _Label29_3 As System.Windows.Forms.Label
    Friend WithEvents _Label29_2 As System.Windows.Forms.Label
    Friend WithEvents _Label29_1 As System.Windows.Forms.Label
    Friend WithEvents _Label28_6 As System.Windows.Forms.Label
    Friend WithEvents _Label28_5 As System.Windows.Forms.Label
    Friend WithEvents _Label28_4 As System.Windows.Forms.Label
    Friend WithEvents _Label28_3 As System.Windows.Forms.Label
    Friend WithEvents _Label28_2 As System.Windows.Forms.Label
    Friend WithEvents _Label28_1 As System.Windows.Forms.Label
    Friend WithEvents _Label30_0 As System.Windows.Forms.Label
    Friend WithEvents _Label29_0 As System.Windows.Forms.Label
    Friend WithEvents _Label15_1 As System.Windows.Forms.Label
    Friend WithEvents _Label28_0 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents _Label26_6 As System.Windows.Forms.Label
    Friend WithEvents _Label25_6 As System.Windows.Forms.Label
    Friend WithEvents _Label24_6 As System.Windows.Forms.Label
    Friend WithEvents _Label23_6 As System.Windows.Forms.Label
    Friend WithEvents _Label22_6 As System.Windows.Forms.Label
    Friend WithEvents _Label21_6 As System.Windows.Forms.Label
    Friend WithEvents _Label26_5 As System.Windows.Forms.Label
    Friend WithEvents _Label25_5 As System.Windows.Forms.Label
    Friend WithEvents _Label24_5 As System.Windows.Forms.Label
    Friend WithEvents _Label23_5 As System.Windows.Forms.Label
    Friend WithEvents _Label22_5 As System.Windows.Forms.Label
    Friend WithEvents _Label21_5 As System.Windows.Forms.Label
    Friend WithEvents _Label26_4 As System.Windows.Forms.Label
    Friend WithEvents _Label25_4 As System.Windows.Forms.Label
    Friend WithEvents _Label24_4 As System.Windows.Forms.Label
    Friend WithEvents _Label23_4 As System.Windows.Forms.Label
    Friend WithEvents _Label22_4 As System.Windows.Forms.Label
    Friend WithEvents _Label21_4 As System.Windows.Forms.Label
    Friend WithEvents _Label26_3 As System.Windows.Forms.Label
    Friend WithEvents _Label25_3 As System.Windows.Forms.Label
    Friend WithEvents _Label24_3 As System.Windows.Forms.Label
    Friend WithEvents _Label23_3 As System.Windows.Forms.Label
    Friend WithEvents _Label22_3 As System.Windows.Forms.Label
    Friend WithEvents _Label21_3 As System.Windows.Forms.Label
    Friend WithEvents _Label26_2 As System.Windows.Forms.Label
    Friend WithEvents _Label25_2 As System.Windows.Forms.Label
    Friend WithEvents _Label24_2 As System.Windows.Forms.Label
    Friend WithEvents _Label23_2 As System.Windows.Forms.Label
    Friend WithEvents _Label22_2 As System.Windows.Forms.Label
    Friend WithEvents _Label21_2 As System.Windows.Forms.Label
    Friend WithEvents _Label26_1 As System.Windows.Forms.Label
    Friend WithEvents _Label25_1 As System.Windows.Forms.Label
    Friend WithEvents _Label24_1 As System.Windows.Forms.Label
    Friend WithEvents _Label23_1 As System.Windows.Forms.Label
    Friend WithEvents _Label22_1 As System.Windows.Forms.Label
    Friend WithEvents _Label21_1 As System.Windows.Forms.Label
    Friend WithEvents _Label26_0 As System.Windows.Forms.Label
    Friend WithEvents _Label25_0 As System.Windows.Forms.Label
    Friend WithEvents _Label24_0 As System.Windows.Forms.Label
    Friend WithEvents _Label23_0 As System.Windows.Forms.Label
    Friend WithEvents _Label22_0 As System.Windows.Forms.Label
    Friend WithEvents _Label21_0 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents _Label15_0 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    ''' <summary>
    ''' PictureBoxArray from Microsoft.VisualBasic.Compatibility groups picture boxes under one
    ''' name. A handler on the array gets the sender and can ask the array for that control's index,
    ''' so the six Image arrays let one routine cover a whole set.
    ''' </summary>
    Friend WithEvents Image1 As Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray
    Friend WithEvents Image2 As Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray
    Friend WithEvents Image3 As Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray
    Friend WithEvents Image4 As Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray
    Friend WithEvents Image5 As Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray
    Friend WithEvents Image6 As Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray
    ''' <summary>
    ''' LabelArray works like PictureBoxArray for labels. Label15 through Label24 let code address a
    ''' label by index, for example Label21(3), instead of by its own field name.
    ''' </summary>
    Friend WithEvents Label15 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Friend WithEvents Label21 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Friend WithEvents Label22 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Friend WithEvents Label23 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Friend WithEvents Label24 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    ''' <summary>
    ''' Button2 follows a different naming pattern from the Command_ buttons, so searches for
    ''' Command_ will not find it.
    ''' </summary>
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Frame6 As System.Windows.Forms.GroupBox
    Friend WithEvents Command_12 As System.Windows.Forms.Button
    Friend WithEvents Command_13 As System.Windows.Forms.Button
    ''' <summary>
    ''' The Licht_ fields are PictureBox controls, not buttons, so they raise picture-box events
    ''' such as Click and Paint rather than button events.
    ''' </summary>
    Friend WithEvents Licht_13 As System.Windows.Forms.PictureBox
    Friend WithEvents Licht_12 As System.Windows.Forms.PictureBox
    Friend WithEvents Label50 As System.Windows.Forms.Label

    ''' <summary>
    ''' From here on, types are written as short names such as Button and PictureBox. These compile
    ''' only because System.Windows.Forms is imported for the project, since this file has no
    ''' Imports statement.
    ''' </summary>
    Friend WithEvents Command_51 As Button
    Friend WithEvents Command_32 As Button
    Friend WithEvents Licht_51 As PictureBox
    Friend WithEvents Licht_32 As PictureBox
    Friend WithEvents Label35 As Label
    Friend WithEvents Label34 As Label
    Friend WithEvents Label33 As Label
    Friend WithEvents Label32 As Label
    Friend WithEvents Command_33 As Button
    Friend WithEvents Command_06 As Button

    Friend WithEvents Command_11 As Button
    Friend WithEvents Command_21 As Button
    Friend WithEvents Command_41 As Button
    Friend WithEvents Command_31 As Button
    Friend WithEvents Licht_11 As PictureBox
    Friend WithEvents Licht_21 As PictureBox
    Friend WithEvents Licht_41 As PictureBox
    Friend WithEvents Licht_31 As PictureBox
    Friend WithEvents Licht_33 As PictureBox
    ''' <summary>
    ''' Frame7 is a GroupBox like Frame1 to Frame6. Controls placed inside a group box move, hide
    ''' and disable together with it.
    ''' </summary>
    Friend WithEvents Frame7 As GroupBox
    Friend WithEvents Command_71 As Button
    Friend WithEvents Licht_72 As PictureBox
    Friend WithEvents Licht_71 As PictureBox
    Friend WithEvents Licht_61 As PictureBox
    Friend WithEvents Label51 As Label
    Friend WithEvents Label54 As Label
    Friend WithEvents Command_72 As Button
    Friend WithEvents Command_61 As Button
    Friend WithEvents Licht_62 As PictureBox
    Friend WithEvents Command_62 As Button
    Friend WithEvents Command_22 As Button

    ''' <summary>
    ''' Dim at class level means Private. This Integer starts at 0, and like the other numeric
    ''' fields below it keeps its value between calls until code overwrites it.
    ''' </summary>
    Dim vBaustoffNr As Integer
    Dim vBreite As Double              'Profilbreite
    ''' <summary>
    ''' Each array is declared with upper bound 10, so it holds 11 Double values, indices 0 to 10.
    ''' All three share the As Double clause, and every element starts at 0.
    ''' </summary>
    Dim ahWx(10), ahTau(10), ahJx(10) As Double 'Höhen aus Biegung, Schub, Durchbiegung je Breite
    Dim vBeiwertSigma As Double        'Beiwert für Spannung
    Dim vBeiwertTau As Double          'Beiwert für Schub
    ''' <summary>
    ''' Starts at 0 like every Double field here. A reduction factor left unassigned would zero any
    ''' product it enters.
    ''' </summary>
    Dim vkcr As Double                 'Abminderungsfaktor für Kippbeiwert und Kippschub
    Dim vkH As Double                  'Abminderungsfaktor kH für Knitterspannung
    Dim vkm As Double                  'Abminderungsfaktor kM
    ''' <summary>
    ''' Without an As clause this field is Object and starts as Nothing. Any arithmetic on it is
    ''' late-bound, which is allowed only because Option Strict is Off.
    ''' </summary>
    Dim vGammaM                        'Teilsicherheitsbeiwerte
    Dim vEtawF As Double               'Abminderungsfaktor wirksamer Querschnitt Gurt
    Dim vEtawS As Double               'Abminderungsfaktor wirksamer Querschnitt Stege
    Dim vKriechfaktorBasis As Double   'Kriechfaktor
    ''' <summary>
    ''' Holds the limit value itself. Comparisons against it are only meaningful after it has been
    ''' set, since it starts at 0.
    ''' </summary>
    Dim vWgrenz As Double              'Grenzdurchbiegung
    ''' <summary>
    ''' Boolean fields start as False, so this flag is off until code sets it.
    ''' </summary>
    Dim vLicht As Boolean
    Dim vFLmax As Double               'maximale freie Länge
    Dim vKragLmax As Double            'maximale Kragarmlänge
    Dim Kervenlamelle As Double
    ''' <summary>
    ''' No As clause and no bounds, so this is an Object array that stays Nothing until ReDim sizes
    ''' it. Indexing it before then raises a NullReferenceException.
    ''' </summary>
    Dim vKerve()
    ''' <summary>
    ''' Stored as a plain Double. The declaration does not fix whether the value is in degrees or
    ''' radians.
    ''' </summary>
    Dim Winkel As Double               'Winkel eines Kragarms
    Dim vMmax As Double                'max Feldmoment
    Dim vVmax As Double                'max Quer
    Dim vWeff As Double                'wirks.Widerstandsmoment
    Dim vFeldlaenge As Double          'Feldlänge der Holzlaminatträger
    Dim Baustoff As String
    ''' <summary>
    ''' Defaults to False, so without an explicit assignment the code treats the case as having no
    ''' cantilever.
    ''' </summary>
    Dim Kragarm As Boolean             'True when cantilever exists
    Dim Stuetzmoment As Boolean
    Dim vManuell As Boolean
    Dim vMStuetzmax As Double          'max. Sttzmoment
    ''' <summary>
    ''' Private and False by default. Its value changes only where the class assigns it.
    ''' </summary>
    Private IsInitializing As Boolean

End Class
