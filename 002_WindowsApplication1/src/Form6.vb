' Declares part of the Form6 window class: fields for its labels, buttons, text boxes, panels,
' group boxes, link labels and one picture box, followed by string and integer fields that hold
' values between event handlers. The control fields are Friend WithEvents, so code anywhere in the
' same assembly can reach them, and any method of the class bound with a Handles clause to one of
' them is hooked to whatever control that field currently holds. Every field starts at its type's
' default: Nothing for controls and strings, 0 for integers. The DesignerGenerated attribute marks
' the class as managed by the Visual Basic designer tooling. Nothing in this part executes; it
' only fixes the names, types and access of the state the form's handlers share.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form6
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Assigning a control to a WithEvents field detaches Handles-bound handlers from the previous
    ''' control and attaches them to the new one, so swapping a control at run time keeps its
    ''' handlers. Assigning Nothing silences those handlers, but the old control stays on screen
    ''' until it is removed from its parent's Controls collection.
    ''' </summary>
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    ''' <summary>
    ''' The text box fields are declared out of numeric order. Declaration order here has no bearing
    ''' on tab order or stacking, which come from each control's TabIndex and from the order
    ''' controls are added to their parent.
    ''' </summary>
    Friend WithEvents TextBox05 As System.Windows.Forms.TextBox
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Button89 As System.Windows.Forms.Button
    ''' <summary>
    ''' TextBox.Text returns an empty string rather than Nothing when the box is blank, so its
    ''' Length can be read without a Nothing check, even though the form's own string fields start
    ''' as Nothing.
    ''' </summary>
    Friend WithEvents TextBox02 As System.Windows.Forms.TextBox
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    ''' <summary>
    ''' A Panel hides its child controls with itself when Visible is False and carries them along
    ''' when it is moved. Any control placed inside Panel01 or one of the other panels therefore
    ''' follows that panel's visibility and position.
    ''' </summary>
    Friend WithEvents Panel01 As System.Windows.Forms.Panel
    Friend WithEvents TextBox04 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox03 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A GroupBox is also a container. Setting Enabled to False on it disables every control inside
    ''' it, and hiding it hides them too.
    ''' </summary>
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents TextBox01 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Panel03 As System.Windows.Forms.Panel
    Friend WithEvents Label54 As System.Windows.Forms.Label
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
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Panel02 As System.Windows.Forms.Panel
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button91 As System.Windows.Forms.Button
    ''' <summary>
    ''' A LinkLabel only raises LinkClicked when its link area is clicked; it opens nothing by
    ''' itself. What LinkLabel1, LinkLabel2 and the other link labels do depends entirely on
    ''' handlers attached to that event.
    ''' </summary>
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents Panel012 As System.Windows.Forms.Panel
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
    Friend WithEvents Label210 As System.Windows.Forms.Label
    Friend WithEvents Button194 As System.Windows.Forms.Button
    Friend WithEvents Label211 As System.Windows.Forms.Label
    Friend WithEvents Button195 As System.Windows.Forms.Button
    Friend WithEvents Button196 As System.Windows.Forms.Button
    Friend WithEvents Label213 As System.Windows.Forms.Label
    Friend WithEvents Label215 As System.Windows.Forms.Label
    Friend WithEvents Button197 As System.Windows.Forms.Button
    Friend WithEvents Label216 As System.Windows.Forms.Label
    Friend WithEvents Label218 As System.Windows.Forms.Label
    Friend WithEvents Button198 As System.Windows.Forms.Button
    Friend WithEvents Label219 As System.Windows.Forms.Label
    Friend WithEvents Label221 As System.Windows.Forms.Label
    Friend WithEvents Button199 As System.Windows.Forms.Button
    Friend WithEvents Label222 As System.Windows.Forms.Label
    Friend WithEvents Label224 As System.Windows.Forms.Label
    Friend WithEvents Label225 As System.Windows.Forms.Label
    Friend WithEvents Button201 As System.Windows.Forms.Button
    Friend WithEvents Button202 As System.Windows.Forms.Button
    Friend WithEvents Label226 As System.Windows.Forms.Label
    Friend WithEvents Label228 As System.Windows.Forms.Label
    Friend WithEvents Button205 As System.Windows.Forms.Button
    Friend WithEvents Button206 As System.Windows.Forms.Button
    Friend WithEvents Label230 As System.Windows.Forms.Label
    Friend WithEvents Button207 As System.Windows.Forms.Button
    Friend WithEvents Button208 As System.Windows.Forms.Button
    Friend WithEvents Label232 As System.Windows.Forms.Label
    Friend WithEvents Button209 As System.Windows.Forms.Button
    Friend WithEvents Button210 As System.Windows.Forms.Button
    Friend WithEvents Label234 As System.Windows.Forms.Label
    Friend WithEvents Button211 As System.Windows.Forms.Button
    Friend WithEvents Button212 As System.Windows.Forms.Button
    Friend WithEvents Button214 As System.Windows.Forms.Button
    Friend WithEvents Label236 As System.Windows.Forms.Label
    Friend WithEvents Button215 As System.Windows.Forms.Button
    Friend WithEvents Button216 As System.Windows.Forms.Button
    Friend WithEvents Label237 As System.Windows.Forms.Label
    Friend WithEvents Label238 As System.Windows.Forms.Label
    Friend WithEvents Label239 As System.Windows.Forms.Label
    Friend WithEvents Label240 As System.Windows.Forms.Label
    Friend WithEvents Button219 As System.Windows.Forms.Button
    ''' <summary>
    ''' PageOneLink and PageTwoLink are LinkLabels as well. A click does not set their LinkVisited
    ''' flag; it changes only when code assigns it.
    ''' </summary>
    Friend WithEvents PageOneLink As System.Windows.Forms.LinkLabel
    Friend WithEvents PageTwoLink As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Button228 As System.Windows.Forms.Button
    Friend WithEvents Button230 As System.Windows.Forms.Button
    Friend WithEvents Button231 As System.Windows.Forms.Button
    Friend WithEvents Label255 As System.Windows.Forms.Label
    Friend WithEvents Label256 As System.Windows.Forms.Label
    Friend WithEvents Label257 As System.Windows.Forms.Label
    Friend WithEvents Label258 As System.Windows.Forms.Label
    Friend WithEvents Button225 As System.Windows.Forms.Button
    Friend WithEvents Button227 As System.Windows.Forms.Button
    Friend WithEvents Label251 As System.Windows.Forms.Label
    Friend WithEvents Label252 As System.Windows.Forms.Label
    Friend WithEvents Label253 As System.Windows.Forms.Label
    Friend WithEvents Label254 As System.Windows.Forms.Label
    Friend WithEvents Button220 As System.Windows.Forms.Button
    Friend WithEvents Button221 As System.Windows.Forms.Button
    Friend WithEvents Button222 As System.Windows.Forms.Button
    Friend WithEvents Button223 As System.Windows.Forms.Button
    Friend WithEvents Label247 As System.Windows.Forms.Label
    Friend WithEvents Label248 As System.Windows.Forms.Label
    Friend WithEvents Label249 As System.Windows.Forms.Label
    Friend WithEvents Label250 As System.Windows.Forms.Label
    Friend WithEvents Label245 As System.Windows.Forms.Label
    Friend WithEvents Label246 As System.Windows.Forms.Label
    Friend WithEvents Button217 As System.Windows.Forms.Button
    Friend WithEvents Button204 As System.Windows.Forms.Button
    Friend WithEvents Label244 As System.Windows.Forms.Label
    Friend WithEvents Label243 As System.Windows.Forms.Label
    Friend WithEvents Label242 As System.Windows.Forms.Label
    Friend WithEvents Label241 As System.Windows.Forms.Label
    Friend WithEvents Label233 As System.Windows.Forms.Label
    Friend WithEvents Label235 As System.Windows.Forms.Label
    Friend WithEvents Label229 As System.Windows.Forms.Label
    Friend WithEvents Label231 As System.Windows.Forms.Label
    Friend WithEvents Label227 As System.Windows.Forms.Label
    Friend WithEvents Label223 As System.Windows.Forms.Label
    Friend WithEvents Label220 As System.Windows.Forms.Label
    Friend WithEvents Label217 As System.Windows.Forms.Label
    Friend WithEvents Label214 As System.Windows.Forms.Label
    Friend WithEvents Button200 As System.Windows.Forms.Button
    Friend WithEvents Button203 As System.Windows.Forms.Button
    Friend WithEvents Label212 As System.Windows.Forms.Label
    Friend WithEvents Label208 As System.Windows.Forms.Label
    Friend WithEvents Button184 As System.Windows.Forms.Button
    Friend WithEvents Button190 As System.Windows.Forms.Button
    Friend WithEvents Button191 As System.Windows.Forms.Button
    Friend WithEvents Button193 As System.Windows.Forms.Button
    Friend WithEvents Button133 As System.Windows.Forms.Button
    Friend WithEvents Button135 As System.Windows.Forms.Button
    Friend WithEvents Button137 As System.Windows.Forms.Button
    Friend WithEvents Button144 As System.Windows.Forms.Button
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents Label149 As System.Windows.Forms.Label
    Friend WithEvents Label162 As System.Windows.Forms.Label
    Friend WithEvents Label165 As System.Windows.Forms.Label
    Friend WithEvents Label205 As System.Windows.Forms.Label
    Friend WithEvents Button120 As System.Windows.Forms.Button
    Friend WithEvents Button119 As System.Windows.Forms.Button
    Friend WithEvents Button118 As System.Windows.Forms.Button
    Friend WithEvents Button116 As System.Windows.Forms.Button
    Friend WithEvents Button114 As System.Windows.Forms.Button
    Friend WithEvents Button112 As System.Windows.Forms.Button
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents Button188 As System.Windows.Forms.Button
    Friend WithEvents Label262 As System.Windows.Forms.Label
    Friend WithEvents Button186 As System.Windows.Forms.Button
    Friend WithEvents Label261 As System.Windows.Forms.Label
    Friend WithEvents Label260 As System.Windows.Forms.Label
    Friend WithEvents Button128 As System.Windows.Forms.Button
    Friend WithEvents Button126 As System.Windows.Forms.Button
    Friend WithEvents Label259 As System.Windows.Forms.Label
    Friend WithEvents ForumLink As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel6 As System.Windows.Forms.LinkLabel

    ''' <summary>
    ''' The fields from here on use Dim with no access modifier, which makes them Private at class
    ''' level. Unlike the Friend controls above, only Form6 itself, in any of its partial files, can
    ''' read or assign them. In Visual Basic, Nothing = "" is True and Len(Nothing) is 0. Calling
    ''' .Length or .Substring on one of these fields while it still holds Nothing throws
    ''' NullReferenceException.
    ''' </summary>
    Dim _firstInput As String
    Dim _stem2 As String
    ''' <summary>
    ''' _stem4 and _stem1 further down are two separate fields, cut from TextBox04 and TextBox01
    ''' respectively. Storing into one leaves the other unchanged, so each read must use
    ''' the field that was actually written.
    ''' </summary>
    Dim _stem4 As String
    Dim _stem3 As String
    ''' <summary>
    ''' Because _secondBase is a String, &amp; always joins it to other values as text. Under Option
    ''' Strict Off, + with a numeric operand would try a numeric conversion of the string instead.
    ''' </summary>
    Dim _secondBase As String
    ''' <summary>
    ''' StatusText, NoteText, RecordText, ValueText and SubjectText use PascalCase like public
    ''' members. As Dim fields, they are just as private as the underscore-prefixed ones, so
    ''' renaming either style changes no access.
    ''' </summary>
    Dim StatusText As String
    Dim NoteText As String
    Dim RecordText As String
    Dim ValueText As String
    Dim _sourceName As String
    ''' <summary>
    ''' Comparing _codeAlpha or _codeBeta with = follows the file's Option Compare setting, which is
    ''' Binary by default. Under Binary, "a" and "A" are unequal unless the project sets Option
    ''' Compare Text.
    ''' </summary>
    Dim _codeAlpha As String
    Dim _codeBeta As String
    Dim SubjectText As String
    ''' <summary>
    ''' _stem1 is a different field from _stem4 above. It holds TextBox01 as typed, less a
    ''' trailing marker.
    ''' </summary>
    Dim _stem1 As String
    ''' <summary>
    ''' _lastCharacter is typed String, not Char, so it can hold an empty string, several characters
    ''' or Nothing. Comparing it with a Char literal such as "x"c widens the Char to a one-character
    ''' String first.
    ''' </summary>
    Dim _lastCharacter As String
    ''' <summary>
    ''' Integer fields start at 0 and can never be Nothing. If one receives a String's Length, the
    ''' value always fits, because Length is itself an Integer.
    ''' </summary>
    Dim _inputLength As Integer
    ''' <summary>
    ''' _textBox02Length and _textBox04Length read 0 until something assigns them. Code cannot tell that
    ''' state apart from a stored 0.
    ''' </summary>
    Dim _textBox02Length As Integer
    Dim _textBox04Length As Integer
    ''' <summary>
    ''' Arithmetic between the length fields can go negative; for example, 3 - 5 gives -2. A
    ''' negative count passed to String.Substring throws ArgumentOutOfRangeException, and a negative
    ''' length passed to Left raises ArgumentException.
    ''' </summary>
    Dim _fourthLength As Integer
    ''' <summary>
    ''' Before its first assignment ActivePage is Nothing, and ActivePage = "" is already True under
    ''' Visual Basic string comparison. A test against an empty string therefore cannot tell an
    ''' unset value from a cleared one. Select Case on it treats Nothing the same way, matching a
    ''' Case "" branch.
    ''' </summary>
    Dim ActivePage As String

End Class
