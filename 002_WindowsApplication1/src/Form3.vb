' Holds one part of a Windows Forms form class, marked with the designer-generated attribute. It
' declares one field per control on the form: labels, buttons, text boxes, panels, group boxes,
' link labels and a picture box. It also declares a set of form-level string and integer
' variables. Because the class is Partial, every other part of Form3 in the same assembly shares
' these fields. Event handlers in any part can read and write the variables, so each form instance
' carries one shared state between handler calls. Declaring the controls WithEvents lets handlers
' in any part attach to them with Handles clauses.
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Typed as the general IContainer interface, so any container implementation can be stored
    ''' here. Like every field in this class, it has no initializer and holds Nothing until
    ''' something assigns it.
    ''' </summary>
    Private _components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Friend access lets any code in the same assembly read or replace these control fields, not
    ''' only Form3. Because each is WithEvents, assigning a different control to the field moves the
    ''' Handles-based handlers with it. The old control stops raising into them and the new one
    ''' starts. Assigning Nothing detaches them entirely. The numbered names are not contiguous or
    ''' ordered, so nothing may assume a run such as Button1 through Button153 exists.
    ''' </summary>
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Button72 As System.Windows.Forms.Button
    Friend WithEvents Button44 As System.Windows.Forms.Button
    Friend WithEvents Button37 As System.Windows.Forms.Button
    Friend WithEvents Button45 As System.Windows.Forms.Button
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents Button38 As System.Windows.Forms.Button
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Button39 As System.Windows.Forms.Button
    Friend WithEvents Button43 As System.Windows.Forms.Button
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Button40 As System.Windows.Forms.Button
    Friend WithEvents Button46 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button41 As System.Windows.Forms.Button
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Button34 As System.Windows.Forms.Button
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Button35 As System.Windows.Forms.Button
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Button71 As System.Windows.Forms.Button
    Friend WithEvents Button42 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Button47 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Button48 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button49 As System.Windows.Forms.Button
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Button90 As System.Windows.Forms.Button
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    ''' <summary>
    ''' The five text box fields use a two-digit suffix, unlike the label and button fields. Code
    ''' that locates them by building a name string must include the leading zero. TextBox02 through
    ''' TextBox05 each have matching stem or length variables declared at the end of the class;
    ''' those variables are separate fields and are not updated automatically when the box text
    ''' changes.
    ''' </summary>
    Friend WithEvents TextBox05 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Panel fields only reference the panels. Whether a control sits inside one depends on the
    ''' Controls collection it is added to, not on the order of these declarations.
    ''' </summary>
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Button89 As System.Windows.Forms.Button
    Friend WithEvents TextBox02 As System.Windows.Forms.TextBox
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents TextBox04 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox01 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox03 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The group box fields, like the panels, are container references. Their declaration order
    ''' here has no effect on tab order or layout.
    ''' </summary>
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel01 As System.Windows.Forms.Panel
    Friend WithEvents Button65 As System.Windows.Forms.Button
    Friend WithEvents Button57 As System.Windows.Forms.Button
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Button58 As System.Windows.Forms.Button
    Friend WithEvents Button64 As System.Windows.Forms.Button
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Button63 As System.Windows.Forms.Button
    Friend WithEvents Button59 As System.Windows.Forms.Button
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Button62 As System.Windows.Forms.Button
    Friend WithEvents Button60 As System.Windows.Forms.Button
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Button61 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Declared WithEvents like the other controls, so click and paint handlers can attach through
    ''' Handles.
    ''' </summary>
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Button91 As System.Windows.Forms.Button
    ''' <summary>
    ''' LinkLabel raises LinkClicked in addition to the ordinary Click event. A handler written for
    ''' Click fires on any click on the control, while LinkClicked fires only for clicks on a link
    ''' area.
    ''' </summary>
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Button113 As System.Windows.Forms.Button
    Friend WithEvents Button115 As System.Windows.Forms.Button
    Friend WithEvents Button117 As System.Windows.Forms.Button
    Friend WithEvents Button121 As System.Windows.Forms.Button
    Friend WithEvents Button122 As System.Windows.Forms.Button
    Friend WithEvents Button123 As System.Windows.Forms.Button
    Friend WithEvents Button124 As System.Windows.Forms.Button
    Friend WithEvents Button125 As System.Windows.Forms.Button
    Friend WithEvents Button127 As System.Windows.Forms.Button
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents Button129 As System.Windows.Forms.Button
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents Button130 As System.Windows.Forms.Button
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents Button131 As System.Windows.Forms.Button
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents Button132 As System.Windows.Forms.Button
    Friend WithEvents Label140 As System.Windows.Forms.Label
    Friend WithEvents Button134 As System.Windows.Forms.Button
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents Button136 As System.Windows.Forms.Button
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents Button138 As System.Windows.Forms.Button
    Friend WithEvents Button139 As System.Windows.Forms.Button
    Friend WithEvents Button140 As System.Windows.Forms.Button
    Friend WithEvents Button141 As System.Windows.Forms.Button
    Friend WithEvents Button142 As System.Windows.Forms.Button
    Friend WithEvents Button143 As System.Windows.Forms.Button
    Friend WithEvents Button145 As System.Windows.Forms.Button
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents Label151 As System.Windows.Forms.Label
    Friend WithEvents Label152 As System.Windows.Forms.Label
    Friend WithEvents Label153 As System.Windows.Forms.Label
    Friend WithEvents Label154 As System.Windows.Forms.Label
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents Label156 As System.Windows.Forms.Label
    Friend WithEvents Label157 As System.Windows.Forms.Label
    Friend WithEvents Label158 As System.Windows.Forms.Label
    Friend WithEvents Button146 As System.Windows.Forms.Button
    Friend WithEvents Label159 As System.Windows.Forms.Label
    Friend WithEvents Label160 As System.Windows.Forms.Label
    Friend WithEvents Button147 As System.Windows.Forms.Button
    Friend WithEvents Label161 As System.Windows.Forms.Label
    Friend WithEvents Label163 As System.Windows.Forms.Label
    Friend WithEvents Label164 As System.Windows.Forms.Label
    Friend WithEvents Label166 As System.Windows.Forms.Label
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Button148 As System.Windows.Forms.Button
    Friend WithEvents Button149 As System.Windows.Forms.Button
    Friend WithEvents Label167 As System.Windows.Forms.Label
    Friend WithEvents Button150 As System.Windows.Forms.Button
    Friend WithEvents Label168 As System.Windows.Forms.Label
    Friend WithEvents Button151 As System.Windows.Forms.Button
    Friend WithEvents Label169 As System.Windows.Forms.Label
    Friend WithEvents Button152 As System.Windows.Forms.Button
    Friend WithEvents Label170 As System.Windows.Forms.Label
    Friend WithEvents Button153 As System.Windows.Forms.Button
    Friend WithEvents Label171 As System.Windows.Forms.Label
    ''' <summary>
    ''' These two link labels follow the same WithEvents rules as the numbered controls. Renaming
    ''' either one requires renaming every Handles clause that refers to it, or those handlers
    ''' silently stop being attached.
    ''' </summary>
    Friend WithEvents ModeBLink As System.Windows.Forms.LinkLabel
    Friend WithEvents ModeALink As System.Windows.Forms.LinkLabel

    ''' <summary>
    ''' At class level, Dim declares Private fields. One As String clause after a comma-separated
    ''' list gives every name in the list the String type. Each form instance owns its own copy, and
    ''' a value set in one event handler persists for the next. None is initialized, so each starts
    ''' as Nothing. Concatenation with &amp; and the Len function treat Nothing as an empty string,
    ''' but calling .Length or any other instance member on an unassigned field throws a
    ''' NullReferenceException.
    ''' </summary>
    Dim FirstInputText, Selection, TextBox05Stem, TextBox03Stem, TextBox02Stem, Result, ExtraSuffix, BaseText, DetailText, PieceAfterTextBox01, Kind, ModePieceAfterTextBox01, CodeText, Branch, LastChar As String
    ''' <summary>
    ''' Private Integer fields, each starting at 0 and keeping its value between event handler
    ''' calls. They are declared separately from the text boxes, so a stored length describes the
    ''' text only at the moment it was assigned. If the text changes afterwards, the value goes
    ''' stale until code reassigns it. Integer arithmetic that exceeds the 32-bit range raises an
    ''' OverflowException under the default checked setting rather than wrapping.
    ''' </summary>
    Dim InputLength, TextBox02Length, TextBox05Length, TextBox03Length As Integer
    ''' <summary>
    ''' Two more Private String fields in a separate declaration. Mode and Category follow the same
    ''' rules as the strings above: Nothing until assigned, and shared across all handlers of the
    ''' same form instance.
    ''' </summary>
    Dim Mode, Category As String
End Class
