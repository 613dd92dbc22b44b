<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    Friend WithEvents Button43 As Button
    Friend WithEvents Label77 As Label
    Friend WithEvents Label76 As Label
    Friend WithEvents Button37 As Button
    Friend WithEvents Button38 As Button
    Friend WithEvents Label78 As Label
    Friend WithEvents Button39 As Button
    Friend WithEvents Button44 As Button
    Friend WithEvents Button72 As Button
    Friend WithEvents Button40 As Button
    Friend WithEvents Button41 As Button
    Friend WithEvents Label45 As Label
    Friend WithEvents Label79 As Label
    Friend WithEvents Label46 As Label
    Friend WithEvents Label47 As Label
    Friend WithEvents Button7 As Button
    Friend WithEvents Label48 As Label
    Friend WithEvents Button45 As Button
    Friend WithEvents Label75 As Label
    Friend WithEvents Label49 As Label
    Friend WithEvents Button42 As Button
    Friend WithEvents Button46 As Button
    Friend WithEvents Label40 As Label
    Friend WithEvents Label74 As Label
    Friend WithEvents Label80 As Label
    Friend WithEvents Label41 As Label
    Friend WithEvents Label42 As Label
    Friend WithEvents Button4 As Button
    Friend WithEvents Label81 As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents Button71 As Button
    Friend WithEvents Button47 As Button
    Friend WithEvents Label73 As Label
    Friend WithEvents Label72 As Label
    Friend WithEvents Label43 As Label
    Friend WithEvents Button48 As Button
    Friend WithEvents Label71 As Label
    Friend WithEvents Button3 As Button
    Friend WithEvents Label70 As Label
    Friend WithEvents Button6 As Button
    Friend WithEvents Button49 As Button
    Friend WithEvents Label69 As Label
    Friend WithEvents Label68 As Label
    Friend WithEvents Button50 As Button
    Friend WithEvents Label67 As Label
    Friend WithEvents Label66 As Label
    Friend WithEvents Button51 As Button
    Friend WithEvents Label65 As Label
    Friend WithEvents Button5 As Button
    Friend WithEvents Button52 As Button
    Friend WithEvents Button70 As Button
    Friend WithEvents Label50 As Label
    Friend WithEvents Button69 As Button
    Friend WithEvents Button53 As Button
    Friend WithEvents Label64 As Label
    Friend WithEvents Label51 As Label
    Friend WithEvents Button54 As Button
    Friend WithEvents Button68 As Button
    Friend WithEvents Label63 As Label
    Friend WithEvents Label52 As Label
    Friend WithEvents Button67 As Button
    Friend WithEvents Button55 As Button
    Friend WithEvents Label62 As Label
    Friend WithEvents Label53 As Label
    Friend WithEvents Button66 As Button
    Friend WithEvents Button56 As Button
    Friend WithEvents Label44 As Label
    Friend WithEvents Label61 As Label
    Friend WithEvents Button8 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Label38 As Label
    Friend WithEvents Label39 As Label
    Friend WithEvents Button9 As Button
    Friend WithEvents Button90 As Button
    Friend WithEvents Label89 As Label
    Friend WithEvents Label93 As Label
    ''' <summary>
    ''' A PictureBox shows whatever Image is assigned to it. Assigning a new Image replaces the
    ''' displayed picture but does not dispose the old one.
    ''' </summary>
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Label84 As Label
    Friend WithEvents Label85 As Label
    Friend WithEvents Label87 As Label
    Friend WithEvents Label90 As Label
    Friend WithEvents Label91 As Label
    Friend WithEvents Label92 As Label
    ''' <summary>
    ''' A TextBox returns an empty string from Text when it holds nothing, never Nothing. CInt and
    ''' Integer.Parse throw on that empty string and on non-numeric text, so check or use
    ''' Integer.TryParse before storing a text box value in one of the Integer fields below.
    ''' </summary>
    Friend WithEvents TextBox5 As TextBox
    Friend WithEvents Label88 As Label
    Friend WithEvents Button89 As Button
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents Label83 As Label
    Friend WithEvents Label8 As Label
    ''' <summary>
    ''' Controls placed inside a Panel or GroupBox are its children. Hiding, disabling or moving the
    ''' container does the same to everything inside it. A child only shows when its own Visible is
    ''' True and every container above it is visible too.
    ''' </summary>
    Friend WithEvents Panel1 As Panel
    Friend WithEvents TextBox4 As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents TextBox3 As TextBox
    ''' <summary>
    ''' A GroupBox draws its Text as a caption on its border. Its children's locations are measured
    ''' from the GroupBox, not from the form.
    ''' </summary>
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents Label6 As Label
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents Label5 As Label
    Friend WithEvents GroupBox5 As GroupBox
    Friend WithEvents Label4 As Label
    Friend WithEvents GroupBox6 As GroupBox
    Friend WithEvents Label82 As Label
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Label54 As Label
    Friend WithEvents Button65 As Button
    Friend WithEvents Button57 As Button
    Friend WithEvents Label60 As Label
    Friend WithEvents Button58 As Button
    Friend WithEvents Button64 As Button
    Friend WithEvents Label55 As Label
    Friend WithEvents Button63 As Button
    Friend WithEvents Button59 As Button
    Friend WithEvents Label59 As Label
    Friend WithEvents Label56 As Label
    Friend WithEvents Button62 As Button
    Friend WithEvents Button60 As Button
    Friend WithEvents Label58 As Label
    Friend WithEvents Label57 As Label
    Friend WithEvents Button61 As Button
    Friend WithEvents Label9 As Label
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Label2 As Label
    Friend WithEvents Button91 As Button
    ''' <summary>
    ''' A LinkLabel raises LinkClicked when its link area is clicked. A handler needs LinkClicked,
    ''' not only Click, to receive the LinkLabelLinkClickedEventArgs that identify which link was
    ''' used.
    ''' </summary>
    Friend WithEvents LinkLabel1 As LinkLabel
    Friend WithEvents Label171 As Label
    Friend WithEvents Button154 As Button
    Friend WithEvents Button155 As Button
    Friend WithEvents Button156 As Button
    Friend WithEvents Button157 As Button
    Friend WithEvents Label173 As Label
    Friend WithEvents Button158 As Button
    Friend WithEvents Label174 As Label
    Friend WithEvents Label175 As Label
    Friend WithEvents Button159 As Button
    Friend WithEvents Button160 As Button
    Friend WithEvents Label176 As Label
    Friend WithEvents Label177 As Label
    Friend WithEvents Label178 As Label
    Friend WithEvents Button161 As Button
    Friend WithEvents Label179 As Label
    Friend WithEvents Label180 As Label
    Friend WithEvents Label181 As Label
    Friend WithEvents Label183 As Label
    Friend WithEvents Label184 As Label
    Friend WithEvents Button163 As Button
    Friend WithEvents Label185 As Label
    Friend WithEvents Label186 As Label
    Friend WithEvents Label187 As Label
    Friend WithEvents Button164 As Button
    Friend WithEvents Label188 As Label
    Friend WithEvents Button165 As Button
    Friend WithEvents Button166 As Button
    Friend WithEvents Label189 As Label
    Friend WithEvents Button167 As Button
    Friend WithEvents Button168 As Button
    Friend WithEvents Label190 As Label
    Friend WithEvents Label191 As Label
    Friend WithEvents Button169 As Button
    Friend WithEvents Button170 As Button
    Friend WithEvents Label193 As Label
    Friend WithEvents Button171 As Button
    Friend WithEvents Label194 As Label
    Friend WithEvents Label195 As Label
    Friend WithEvents Button173 As Button
    Friend WithEvents Button174 As Button
    Friend WithEvents Label196 As Label
    Friend WithEvents Label197 As Label
    Friend WithEvents Button175 As Button
    Friend WithEvents Button176 As Button
    Friend WithEvents Label198 As Label
    Friend WithEvents Button177 As Button
    Friend WithEvents Button178 As Button
    Friend WithEvents Label199 As Label
    Friend WithEvents Button179 As Button
    Friend WithEvents Button180 As Button
    Friend WithEvents Label200 As Label
    Friend WithEvents Label201 As Label
    Friend WithEvents Button181 As Button
    Friend WithEvents Label203 As Label
    Friend WithEvents Button183 As Button
    Friend WithEvents Panel12 As Panel
    Friend WithEvents Button185 As Button
    Friend WithEvents Label204 As Label
    Friend WithEvents Button187 As Button
    Friend WithEvents Label206 As Label
    Friend WithEvents Label207 As Label
    Friend WithEvents Button189 As Button
    Friend WithEvents Label209 As Label
    Friend WithEvents Label210 As Label
    Friend WithEvents Button194 As Button
    Friend WithEvents Label211 As Label
    Friend WithEvents Button195 As Button
    Friend WithEvents Button196 As Button
    Friend WithEvents Label213 As Label
    Friend WithEvents Label215 As Label
    Friend WithEvents Button197 As Button
    Friend WithEvents Label216 As Label
    Friend WithEvents Label218 As Label
    Friend WithEvents Button198 As Button
    Friend WithEvents Label219 As Label
    Friend WithEvents Label221 As Label
    Friend WithEvents Button199 As Button
    Friend WithEvents Label224 As Label
    Friend WithEvents Label225 As Label
    Friend WithEvents Button201 As Button
    Friend WithEvents Label226 As Label
    Friend WithEvents Label228 As Label
    Friend WithEvents Button205 As Button
    Friend WithEvents Button206 As Button
    Friend WithEvents Label230 As Label
    Friend WithEvents Button207 As Button
    Friend WithEvents Button208 As Button
    Friend WithEvents Button209 As Button
    Friend WithEvents Button210 As Button
    Friend WithEvents Label234 As Label
    Friend WithEvents Button211 As Button
    Friend WithEvents Button214 As Button
    Friend WithEvents Label236 As Label
    Friend WithEvents Button215 As Button
    Friend WithEvents Button216 As Button
    Friend WithEvents Label237 As Label
    Friend WithEvents Label238 As Label
    Friend WithEvents Label239 As Label
    Friend WithEvents Label240 As Label
    Friend WithEvents Button219 As Button
    Friend WithEvents LinkLabel5 As LinkLabel
    Friend WithEvents LinkLabel4 As LinkLabel
    Friend WithEvents LinkLabel3 As LinkLabel
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Button228 As Button
    Friend WithEvents Button230 As Button
    Friend WithEvents Button231 As Button
    Friend WithEvents Label255 As Label
    Friend WithEvents Label256 As Label
    Friend WithEvents Label257 As Label
    Friend WithEvents Label258 As Label
    Friend WithEvents Button225 As Button
    Friend WithEvents Button227 As Button
    Friend WithEvents Label251 As Label
    Friend WithEvents Label252 As Label
    Friend WithEvents Label253 As Label
    Friend WithEvents Label254 As Label
    Friend WithEvents Button220 As Button
    Friend WithEvents Button221 As Button
    Friend WithEvents Button223 As Button
    Friend WithEvents Label247 As Label
    Friend WithEvents Label248 As Label
    Friend WithEvents Label249 As Label
    Friend WithEvents Label250 As Label
    Friend WithEvents Label245 As Label
    Friend WithEvents Label246 As Label
    Friend WithEvents Button217 As Button
    Friend WithEvents Button204 As Button
    Friend WithEvents Label244 As Label
    Friend WithEvents Label243 As Label
    Friend WithEvents Label242 As Label
    Friend WithEvents Label241 As Label
    Friend WithEvents Label233 As Label
    Friend WithEvents Label235 As Label
    Friend WithEvents Label229 As Label
    Friend WithEvents Label231 As Label
    Friend WithEvents Label227 As Label
    Friend WithEvents Label223 As Label
    Friend WithEvents Label220 As Label
    Friend WithEvents Label217 As Label
    Friend WithEvents Label214 As Label
    Friend WithEvents Button200 As Button
    Friend WithEvents Button203 As Button
    Friend WithEvents Label208 As Label
    Friend WithEvents Button184 As Button
    Friend WithEvents Button190 As Button
    Friend WithEvents Button191 As Button
    Friend WithEvents Button193 As Button
    Friend WithEvents Button133 As Button
    Friend WithEvents Button135 As Button
    Friend WithEvents Button137 As Button
    Friend WithEvents Button144 As Button
    Friend WithEvents Label148 As Label
    Friend WithEvents Label149 As Label
    Friend WithEvents Label162 As Label
    Friend WithEvents Label165 As Label
    Friend WithEvents Label205 As Label
    Friend WithEvents Button120 As Button
    Friend WithEvents Button119 As Button
    Friend WithEvents Button118 As Button
    Friend WithEvents Button116 As Button
    Friend WithEvents Button114 As Button
    Friend WithEvents Button112 As Button
    Friend WithEvents Label147 As Label
    Friend WithEvents Label146 As Label
    Friend WithEvents Label145 As Label
    Friend WithEvents Label134 As Label
    Friend WithEvents Label133 As Label
    Friend WithEvents Label131 As Label
    Friend WithEvents Label130 As Label
    Friend WithEvents Button188 As Button
    Friend WithEvents Label262 As Label
    Friend WithEvents Button186 As Button
    Friend WithEvents Label261 As Label
    Friend WithEvents Label260 As Label
    Friend WithEvents Button128 As Button
    Friend WithEvents Button126 As Button
    Friend WithEvents Label259 As Label
    Friend WithEvents LinkLabel7 As LinkLabel
    Friend WithEvents LinkLabel6 As LinkLabel

    ' All the variables for this program.
    Dim _text1 As String
    ''' <summary>
    ''' Dim at class level makes these fields Private to Form2, including every partial part of the
    ''' class. Each Form2 instance has its own copy, which keeps its value between event handlers
    ''' for as long as that instance lives. Two open copies of the form do not share these values.
    ''' The String fields start as Nothing, not as an empty string. Len and the &amp; operator treat
    ''' Nothing as empty. Calling a member such as Length, Trim or Substring on one of them throws
    ''' NullReferenceException until something has assigned it.
    ''' </summary>
    Dim _closing As String
    Dim _path As String
    ''' <summary>
    ''' This value is held as a String. Comparing or sorting two such values compares their
    ''' characters, not the dates they describe. Turning one back into a date depends on the culture
    ''' the text was written in.
    ''' </summary>
    Dim _dateValue As String
    Dim _text5 As String
    Dim _detail As String
    Dim _note As String
    Dim _codeValue As String
    Dim _folder As String
    Dim _label As String
    Dim _caption As String
    Dim _text12 As String
    Dim _text13 As String
    Dim _ownerValue As String
    Dim _text15 As String
    ''' <summary>
    ''' These Integer fields start at 0 and are 32-bit signed, from Integer.MinValue to
    ''' Integer.MaxValue. With the default project settings, arithmetic that goes past those limits
    ''' throws OverflowException rather than wrapping. Dividing with / gives a Double, and assigning
    ''' that back to an Integer rounds it to the nearest even number on a tie. For example, 5 / 2 =
    ''' 2.5 becomes 2 and 7 / 2 = 3.5 becomes 4. The \ operator truncates instead, so 5 \ 2 = 2 and
    ''' 7 \ 2 = 3.
    ''' </summary>
    Dim _number1 As Integer
    Dim _number2 As Integer
    Dim _number3 As Integer
    Dim _number4 As Integer
    ''' <summary>
    ''' The page is tracked as a free String, so a misspelled page name still compiles and simply
    ''' matches nothing in a comparison or a Select Case. The field starts as Nothing. The =
    ''' operator treats Nothing as equal to an empty string, so a test with = cannot tell "no page
    ''' chosen yet" from a page whose name is empty. Calling Equals on the field before it is
    ''' assigned throws NullReferenceException.
    ''' </summary>
    Dim _currentPage As String

End Class
