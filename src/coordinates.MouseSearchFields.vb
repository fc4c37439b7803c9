' Declares, for the coordinates form, the control fields for mouse-position search settings, which
' come as a single-position set and numbered multi-position rows.
Partial Public Class coordinates
    Inherits System.Windows.Forms.Form

#Region " Código generado por el Diseñador de Windows Forms "

    ''' <summary>
    ''' Field order here does not decide which control sits inside which, since Windows Forms
    ''' nesting comes from each container's Controls collection; moving a declaration therefore
    ''' changes no layout.
    ''' </summary>
    Friend WithEvents SearchPGroupbox As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' TabControl6 and TabPage13 to TabPage15 are declared as separate fields, so code can switch
    ''' tabs through TabControl6 or reach any page by name without indexing TabPages.
    ''' </summary>
    Friend WithEvents TabControl6 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage13 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' GotoNextPage is a Label, not a Button, yet WithEvents still lets a Handles clause react to
    ''' its Click, because Label raises Click like any Control.
    ''' </summary>
    Friend WithEvents GotoNextPage As System.Windows.Forms.Label
    Friend WithEvents Label559 As System.Windows.Forms.Label
    ''' <summary>
    ''' Because the field is WithEvents, a method written with Handles MsFSingleGoEjec.Click stays
    ''' bound to whatever Button this field holds, and is bound again if the field is assigned a new
    ''' instance.
    ''' </summary>
    Friend WithEvents MsFSingleGoEjec As System.Windows.Forms.Button
    Friend WithEvents MFuntSingSearch2 As System.Windows.Forms.TextBox
    Friend WithEvents doMsearch2 As System.Windows.Forms.CheckBox
    Friend WithEvents MFuntSingSearch As System.Windows.Forms.TextBox
    Friend WithEvents mouseSingActnOpt1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Both single-position coordinates are TextBoxes, so their values arrive as strings through
    ''' Text, and any numeric use must parse them and handle empty or non-numeric input.
    ''' </summary>
    Friend WithEvents mouseSinglePosY As System.Windows.Forms.TextBox
    Friend WithEvents mouseSinglePosX As System.Windows.Forms.TextBox
    Friend WithEvents Label561 As System.Windows.Forms.Label
    Friend WithEvents Label562 As System.Windows.Forms.Label
    Friend WithEvents Label515 As System.Windows.Forms.Label
    Friend WithEvents Label522 As System.Windows.Forms.Label
    Friend WithEvents Label521 As System.Windows.Forms.Label
    Friend WithEvents Button63 As System.Windows.Forms.Button
    Friend WithEvents Label520 As System.Windows.Forms.Label
    Friend WithEvents MFuntSearch2 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' mouseGo, mouseOutGo and mouseOutGo2 are three distinct Button fields; each needs its own
    ''' handler or its own entry in a shared Handles list.
    ''' </summary>
    Friend WithEvents mouseOutGo As System.Windows.Forms.Button
    Friend WithEvents mouseGo As System.Windows.Forms.Button
    Friend WithEvents Label519 As System.Windows.Forms.Label
    Friend WithEvents mousePosY As System.Windows.Forms.TextBox
    Friend WithEvents Label518 As System.Windows.Forms.Label
    Friend WithEvents mousePosX As System.Windows.Forms.TextBox
    Friend WithEvents mouseOutGo2 As System.Windows.Forms.Button
    Friend WithEvents Label508 As System.Windows.Forms.Label
    ''' <summary>
    ''' The single-position group has two enabling CheckBoxes, doMsearch and doMsearch2, each paired
    ''' by name with a search TextBox, MFuntSearch or MFuntSearch2.
    ''' </summary>
    Friend WithEvents doMsearch As System.Windows.Forms.CheckBox
    Friend WithEvents Label510 As System.Windows.Forms.Label
    Friend WithEvents Label517 As System.Windows.Forms.Label
    Friend WithEvents Label516 As System.Windows.Forms.Label
    Friend WithEvents MFuntSearch As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Friend makes every control here readable and writable from any code in the same assembly, so
    ''' another class can change these settings directly while the form is open.
    ''' </summary>
    Friend WithEvents mseSingleProChk As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage14 As System.Windows.Forms.TabPage
    Friend WithEvents Label686 As System.Windows.Forms.Label
    Friend WithEvents Label685 As System.Windows.Forms.Label
    Friend WithEvents Label558 As System.Windows.Forms.Label
    Friend WithEvents mseSelectAllActive1 As System.Windows.Forms.Button
    Friend WithEvents mseSelectIT1 As System.Windows.Forms.Button
    Friend WithEvents MsFmultiGoEjec1 As System.Windows.Forms.Button
    Friend WithEvents Label541 As System.Windows.Forms.Label
    Friend WithEvents Label560 As System.Windows.Forms.Label
    ''' <summary>
    ''' Rows 1 to 5 each get two CheckBoxes, one mseMultiProChk and one doMmultiSearch, and they are
    ''' distinct fields, so reading one never reflects the state of the other.
    ''' </summary>
    Friend WithEvents mseMultiProChk5 As System.Windows.Forms.CheckBox
    Friend WithEvents mseMultiProChk4 As System.Windows.Forms.CheckBox
    Friend WithEvents mseMultiProChk3 As System.Windows.Forms.CheckBox
    Friend WithEvents mseMultiProChk2 As System.Windows.Forms.CheckBox
    Friend WithEvents mseMultiProChk1 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Every numbered row repeats one pattern of fields, two search TextBoxes suffixed a and b, a
    ''' doMmultiSearch CheckBox, an action TextBox, and X and Y TextBoxes; they are declared from
    ''' row 5 down to row 1.
    ''' </summary>
    Friend WithEvents MmultFSearch5b As System.Windows.Forms.TextBox
    Friend WithEvents doMmultiSearch5 As System.Windows.Forms.CheckBox
    Friend WithEvents MmultFSearch5a As System.Windows.Forms.TextBox
    Friend WithEvents Label538 As System.Windows.Forms.Label
    Friend WithEvents mouseActionOpt5 As System.Windows.Forms.TextBox
    Friend WithEvents mousePosYMult5 As System.Windows.Forms.TextBox
    Friend WithEvents mousePosXMult5 As System.Windows.Forms.TextBox
    Friend WithEvents Label539 As System.Windows.Forms.Label
    Friend WithEvents Label540 As System.Windows.Forms.Label
    Friend WithEvents MmultFSearch4b As System.Windows.Forms.TextBox
    Friend WithEvents doMmultiSearch4 As System.Windows.Forms.CheckBox
    Friend WithEvents MmultFSearch4a As System.Windows.Forms.TextBox
    Friend WithEvents Label535 As System.Windows.Forms.Label
    Friend WithEvents mouseActionOpt4 As System.Windows.Forms.TextBox
    Friend WithEvents mousePosYMult4 As System.Windows.Forms.TextBox
    Friend WithEvents mousePosXMult4 As System.Windows.Forms.TextBox
    Friend WithEvents Label536 As System.Windows.Forms.Label
    Friend WithEvents Label537 As System.Windows.Forms.Label
    Friend WithEvents MmultFSearch3b As System.Windows.Forms.TextBox
    Friend WithEvents doMmultiSearch3 As System.Windows.Forms.CheckBox
    Friend WithEvents MmultFSearch3a As System.Windows.Forms.TextBox
    Friend WithEvents Label532 As System.Windows.Forms.Label
    Friend WithEvents mouseActionOpt3 As System.Windows.Forms.TextBox
    Friend WithEvents mousePosYMult3 As System.Windows.Forms.TextBox
    Friend WithEvents mousePosXMult3 As System.Windows.Forms.TextBox
    Friend WithEvents Label533 As System.Windows.Forms.Label
    Friend WithEvents Label534 As System.Windows.Forms.Label
    Friend WithEvents MmultFSearch2b As System.Windows.Forms.TextBox
    Friend WithEvents doMmultiSearch2 As System.Windows.Forms.CheckBox
    Friend WithEvents MmultFSearch2a As System.Windows.Forms.TextBox
    Friend WithEvents Label529 As System.Windows.Forms.Label
    Friend WithEvents mouseActionOpt2 As System.Windows.Forms.TextBox
    Friend WithEvents mousePosYMult2 As System.Windows.Forms.TextBox
    Friend WithEvents mousePosXMult2 As System.Windows.Forms.TextBox
    Friend WithEvents Label530 As System.Windows.Forms.Label
    Friend WithEvents Label531 As System.Windows.Forms.Label
    ''' <summary>
    ''' Adding a row means declaring the same five kinds of field with the next number, since
    ''' nothing here groups the rows into an array.
    ''' </summary>
    Friend WithEvents MmultFSearch1b As System.Windows.Forms.TextBox
    Friend WithEvents doMmultiSearch1 As System.Windows.Forms.CheckBox
    Friend WithEvents MmultFSearch1a As System.Windows.Forms.TextBox
    Friend WithEvents Label523 As System.Windows.Forms.Label
    Friend WithEvents mouseActionOpt1 As System.Windows.Forms.TextBox
    Friend WithEvents mousePosYMult1 As System.Windows.Forms.TextBox
    Friend WithEvents mousePosXMult1 As System.Windows.Forms.TextBox
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Label512 As System.Windows.Forms.Label
    Friend WithEvents Button79 As System.Windows.Forms.Button
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage15 As System.Windows.Forms.TabPage
    Friend WithEvents Label689 As System.Windows.Forms.Label
    Friend WithEvents Label688 As System.Windows.Forms.Label
    Friend WithEvents Label687 As System.Windows.Forms.Label
    Friend WithEvents mseSelectIT2 As System.Windows.Forms.Button
    ''' <summary>
    ''' The mseMultiProChk fields from 10 down to 7 sit beside their own mseSelectIT2 and
    ''' MsFmultiGoEjec2 buttons, matching the mseSelectIT1 and MsFmultiGoEjec1 buttons declared with
    ''' the first set.
    ''' </summary>
    Friend WithEvents mseMultiProChk10 As System.Windows.Forms.CheckBox
    Friend WithEvents mseMultiProChk9 As System.Windows.Forms.CheckBox
    Friend WithEvents mseMultiProChk8 As System.Windows.Forms.CheckBox
    Friend WithEvents mseMultiProChk7 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Renaming any field here means changing every reference and Handles clause that uses its
    ''' name, or the build fails.
    ''' </summary>
    Friend WithEvents MsFmultiGoEjec2 As System.Windows.Forms.Button
#End Region
End Class
