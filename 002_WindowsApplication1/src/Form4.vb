<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form4
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend lets any code in the same assembly read these controls or replace them, including
    ''' other forms. WithEvents lets a method bind to a control's events with a Handles clause. Each
    ''' field is Nothing until a control is assigned to it, so reading a property through it before
    ''' then throws NullReferenceException.
    ''' </summary>
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    ''' <summary>
    ''' Assigning a different Button to a WithEvents field moves every Handles-bound handler from
    ''' the old object to the new one. Handlers attached with AddHandler stay on the old object.
    ''' After a swap, only Handles-based wiring follows the field.
    ''' </summary>
    Friend WithEvents Button49 As System.Windows.Forms.Button
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Button50 As System.Windows.Forms.Button
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Button51 As System.Windows.Forms.Button
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Button52 As System.Windows.Forms.Button
    Friend WithEvents Button70 As System.Windows.Forms.Button
    Friend WithEvents Label33 As System.Windows.Forms.Label
    ''' <summary>
    ''' The order of these declarations has no effect on the screen. Tab order comes from each
    ''' control's TabIndex, and stacking order comes from its position in its parent's Controls
    ''' collection. Reordering or regrouping these lines changes neither.
    ''' </summary>
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Button69 As System.Windows.Forms.Button
    Friend WithEvents Button53 As System.Windows.Forms.Button
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Button68 As System.Windows.Forms.Button
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Button54 As System.Windows.Forms.Button
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Button67 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Button55 As System.Windows.Forms.Button
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Button66 As System.Windows.Forms.Button
    Friend WithEvents Button56 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Button36 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button90 As System.Windows.Forms.Button
    ''' <summary>
    ''' Removing or renaming any of these fields breaks, at compile time, every reference to it by
    ''' name. That includes Handles clauses, which accept only WithEvents fields of the class or its
    ''' bases.
    ''' </summary>
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    ''' <summary>
    ''' Hiding, disabling or moving a Panel or GroupBox also hides, disables or moves every control
    ''' it contains.
    ''' </summary>
    Friend WithEvents Panel022 As System.Windows.Forms.Panel
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    ''' <summary>
    ''' Unlike the labels, text boxes take typed input. Any code reading their Text has to cope with
    ''' whatever the user entered, including a blank box or text that is not a number.
    ''' </summary>
    Friend WithEvents TextBox05 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A Button raises Click for a mouse click, for the space key while it has focus, and for a
    ''' call to PerformClick. A Click handler therefore cannot assume the mouse was used or read a
    ''' cursor position from the event.
    ''' </summary>
    Friend WithEvents Button89 As System.Windows.Forms.Button
    Friend WithEvents TextBox02 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox04 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' MaxLength limits only what the user types or pastes into a TextBox, and its default is 32767
    ''' characters. Code that assigns Text directly is not held to it, so a length read back can
    ''' exceed the typing limit.
    ''' </summary>
    Friend WithEvents TextBox01 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox03 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A GroupBox draws a frame with a caption and has no AutoScroll. Children placed outside its
    ''' client area are clipped rather than scrolled into view.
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
    ''' <summary>
    ''' Panel, unlike GroupBox, has an AutoScroll property. When it is on, children beyond the
    ''' visible area produce scroll bars, and their Location is measured from the scrolled origin
    ''' rather than from the panel's visible corner.
    ''' </summary>
    Friend WithEvents Panel04 As System.Windows.Forms.Panel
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
    Friend WithEvents Panel01 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Replacing PictureBox1.Image does not dispose the Image object it held before. Any code that
    ''' loads a new image each time has to dispose the old one itself, or the memory and any file
    ''' handle it holds stay until collection.
    ''' </summary>
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Button91 As System.Windows.Forms.Button
    ''' <summary>
    ''' Clicking a LinkLabel does not open anything by itself. The click only has an effect through
    ''' a LinkClicked handler, so the target depends on whatever handler is attached to that event.
    ''' </summary>
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    ''' <summary>
    ''' A LinkLabel can hold several link areas in its Links collection. The LinkClicked handler
    ''' tells them apart through e.Link, not through the sender, which is always the LinkLabel
    ''' itself.
    ''' </summary>
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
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
    ''' LinkLabel01 and LinkLabel1 are two separate fields. Visual Basic ignores case in identifiers
    ''' but not digits, so the leading zero makes a distinct name. A reference to the wrong one
    ''' compiles without complaint.
    ''' </summary>
    Friend WithEvents LinkLabel01 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel02 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel03 As System.Windows.Forms.LinkLabel
    ''' <summary>
    ''' Panel03, Panel04, Panel01, Panel8 and Panel022 are independent containers. Moving a control
    ''' into one of them changes its Parent and resets the frame of reference for its Location to
    ''' that panel.
    ''' </summary>
    Friend WithEvents Panel03 As System.Windows.Forms.Panel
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
    ''' <summary>
    ''' One handler can list several buttons in its Handles clause, for example Handles
    ''' Button184.Click, Button190.Click. The sender argument then identifies the button that was
    ''' clicked, and a DirectCast to Button gives access to its properties.
    ''' </summary>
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
    ''' <summary>
    ''' Clicking a LinkLabel does not set LinkVisited on its own. If a link should show the visited
    ''' colour after it is used, the LinkClicked handler has to set LinkVisited = True itself.
    ''' </summary>
    Friend WithEvents FirstPageLink As System.Windows.Forms.LinkLabel
    ''' <summary>
    ''' AltPageLink raises its own LinkClicked event, separate from FirstPageLink's. Each has to be
    ''' handled on its own, or listed together in a single Handles clause that checks the sender.
    ''' </summary>
    Friend WithEvents AltPageLink As System.Windows.Forms.LinkLabel

    ''' <summary>
    ''' These fields are instance members, not Shared. Each Form4 that is created starts with its
    ''' own copy, and values set on one open form are not visible from another.
    ''' </summary>
    Private _firstInput As String
    ''' <summary>
    ''' Until it is assigned, every String field here is Nothing. Joining Nothing with &amp; gives
    ''' the other operand unchanged, and Len(Nothing) returns 0. Calling .Length or any other member
    ''' on a field that is still Nothing throws NullReferenceException.
    ''' </summary>
    Private _stem2 As String
    ''' <summary>
    ''' With Visual Basic's = operator, a String that is still Nothing equals "". For example,
    ''' _stem5 = "" is True before any assignment, while _stem5.Equals("") throws
    ''' NullReferenceException. The comparison is case-sensitive under the default Option Compare
    ''' Binary, so "a" = "A" is False.
    ''' </summary>
    Private _stem5 As String
    Private _stem3 As String
    Private _secondBase As String
    ''' <summary>
    ''' Converting these text fields with CInt or CDbl throws InvalidCastException when the text is
    ''' not numeric, including "". Integer.TryParse returns False instead of throwing. CInt rounds
    ''' halves to even, so CInt("2.5") is 2 and CInt("3.5") is 4.
    ''' </summary>
    Private CurrentValue As String
    Private SecondaryValue As String
    ''' <summary>
    ''' Title is an ordinary field, unrelated to the form's caption. The caption shown in the title
    ''' bar comes from the form's Text property, so assigning Title alone changes nothing on screen.
    ''' </summary>
    Private Code As String
    Private Title As String
    ''' <summary>
    ''' The Left, Mid and Right functions count from 1 and tolerate short strings and Nothing.
    ''' Mid("abcdef", 2, 3) gives "bcd", and Left("ab", 5) gives "ab". The String methods count from
    ''' 0 and throw when past the end: "abcdef".Substring(2, 3) gives "cde", and "ab".Substring(0,
    ''' 5) throws ArgumentOutOfRangeException.
    ''' </summary>
    Private BaseValue As String
    Private AltBaseValue As String
    ''' <summary>
    ''' Right(_codeText, 2) on "AB7" gives "B7", and on Nothing or "" it gives "". Asking for more
    ''' characters than exist returns the whole string. This makes Right usable where _codeText may
    ''' still be unassigned or shorter than expected.
    ''' </summary>
    Private _codeText As String
    Private _suffixText As String
    ''' <summary>
    ''' Each &amp; on a String builds a new String, because strings cannot change in place. A value
    ''' held in _stem1 keeps its old text after another field is built from it. Only a fresh
    ''' assignment to _stem1 replaces its own text.
    ''' </summary>
    Private _stem1 As String
    ''' <summary>
    ''' _lastChar is declared as a String, not a Char. It can be Nothing or hold text of any length,
    ''' so code that expects exactly one character cannot take that from the type.
    ''' </summary>
    Private _lastChar As String
    ''' <summary>
    ''' Integer fields start at 0 and keep their values between events for as long as this form
    ''' instance exists. Nothing here resets them, so code that needs a fresh start has to set them
    ''' explicitly.
    ''' </summary>
    Private _firstLength As Integer
    ''' <summary>
    ''' Under the default Visual Basic project setting, Integer arithmetic that goes past
    ''' Integer.MaxValue (2147483647) raises OverflowException instead of wrapping around to a
    ''' negative number.
    ''' </summary>
    Private _textBox02Length As Integer
    ''' <summary>
    ''' _textBox05Length is a plain Integer with no tie to TextBox05.Text. It keeps whatever was
    ''' last stored in it and does not follow later edits. TextBox.Text gives "" rather than Nothing
    ''' for an empty box, so Len(TextBox05.Text) is 0 for a blank box and 3 for "abc".
    ''' </summary>
    Private _textBox05Length As Integer
    ''' <summary>
    ''' String lengths count UTF-16 code units, not visible characters. A character outside the
    ''' Basic Multilingual Plane, such as many emoji, adds 2 to Len. A letter with a separate
    ''' combining accent adds 2 as well, so a length stored here can exceed the number of characters
    ''' a user sees.
    ''' </summary>
    Private _fourthLength As Integer
    ''' <summary>
    ''' CurrentPage is a String, not a number. Comparing it with &lt; or &gt; compares text, so "10"
    ''' &lt; "9" is True. Convert it to a number first wherever numeric order matters.
    ''' </summary>
    Private CurrentPage As String
End Class
