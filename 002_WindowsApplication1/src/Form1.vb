<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' _components is Private while every control is Friend, so other code in the assembly can
    ''' reach each control but never this container. Like any unassigned reference field it starts
    ''' as Nothing.
    ''' </summary>
    Private _components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Every control is Friend WithEvents. Friend lets any code in the same assembly read or
    ''' replace the field. WithEvents is what lets a method in this class attach to the control with
    ''' a Handles clause. Removing WithEvents from a control that some method names in Handles stops
    ''' the project compiling. Assigning a different control to one of these fields moves any
    ''' Handles wiring to the new instance and detaches it from the old one.
    ''' </summary>
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' TextBox2 through TextBox4 follow TextBox1 directly, but TextBox5 is declared much further
    ''' down among the labels numbered in the eighties and nineties, so a search for every text box
    ''' has to cover both places. Each field is Nothing until something assigns it, and reading
    ''' .Text through a field that is still Nothing throws NullReferenceException.
    ''' </summary>
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Visual Basic compiles a WithEvents field as a property over a hidden backing field, so every
    ''' read or write of TextBox3 goes through an accessor. The setter is where Handles
    ''' subscriptions are moved, which is why writing to it is more than a plain store.
    ''' </summary>
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Setting TextBox4 to Nothing only removes the Handles wiring from the old text box. It does
    ''' not take that control off its parent or dispose it, so the control can stay on the form with
    ''' no handler attached.
    ''' </summary>
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Labels are declared with the full System.Windows.Forms.Label name. This class also has a
    ''' String field called Label, and the full name keeps these declarations independent of how the
    ''' bare word Label resolves inside this class.
    ''' </summary>
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' Label3 through Label7 run in order here, one of the few stretches where suffix order and
    ''' declaration order agree. Label2 is not beside them; it comes further down, after Panel1.
    ''' </summary>
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    ''' <summary>
    ''' The order of these declarations has no effect on where a control appears, which container
    ''' holds it, or its tab order. Moving a line here changes none of them.
    ''' </summary>
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Label2 sits here between Panel1 and a run of labels. Declaring a control after a panel does
    ''' not make the panel its parent.
    ''' </summary>
    Friend WithEvents Label2 As System.Windows.Forms.Label
    ''' <summary>
    ''' Label14 down to Label10 are declared in descending order, so the next line in this run holds
    ''' a lower number, not a higher one.
    ''' </summary>
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    ''' <summary>
    ''' The numeric suffixes are neither contiguous nor in order, and buttons, labels and panels are
    ''' interleaved. To find a control, search for its exact name rather than counting or scanning
    ''' for a range.
    ''' </summary>
    Friend WithEvents Button1 As System.Windows.Forms.Button
    ''' <summary>
    ''' Label9 and Label15 to Label19 follow Button1, with Label19, Label18 and Label17 in reverse
    ''' order.
    ''' </summary>
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    ''' <summary>
    ''' Panel2 is declared here, apart from Panel1 and from the other panels (Panel3, Panel4,
    ''' Panel6, Panel8, Panel10, Panel11, Panel12) spread through the list. Code that works through
    ''' the panels by field has to name each one.
    ''' </summary>
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    ''' <summary>
    ''' From Button19 on, two button runs are interleaved: Button19 to Button24 alternate with
    ''' Button7, Button4, Button8, Button2, Button9, Button5, Button10, Button3, Button11 and
    ''' Button6. For example, Button20 is declared between Button7 and Button4.
    ''' </summary>
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    ''' <summary>
    ''' Label30 to Label34 are interleaved one by one with buttons from the run above: Label30 comes
    ''' after Button9 and Label34 after Button11.
    ''' </summary>
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    ''' <summary>
    ''' Label20 through Label24 run in order here, after Button6 and well away from Label15 to
    ''' Label19.
    ''' </summary>
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    ''' <summary>
    ''' Button12 is followed by a mixed run in which Button25 to Button30, Button31 to Button36 and
    ''' Button37 to Button42 are interleaved. Button37, Button31, Button38 and Button25 come first,
    ''' in that order.
    ''' </summary>
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button37 As System.Windows.Forms.Button
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents Button38 As System.Windows.Forms.Button
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Button39 As System.Windows.Forms.Button
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents Button40 As System.Windows.Forms.Button
    Friend WithEvents Button41 As System.Windows.Forms.Button
    Friend WithEvents Button33 As System.Windows.Forms.Button
    ''' <summary>
    ''' Label45 to Label49 are interleaved with buttons here. Label40 to Label44 follow after
    ''' Button27, so Label45 is declared before Label40.
    ''' </summary>
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Button34 As System.Windows.Forms.Button
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Button35 As System.Windows.Forms.Button
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Button42 As System.Windows.Forms.Button
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Button36 As System.Windows.Forms.Button
    ''' <summary>
    ''' Label35 to Label39 are declared after Label40 to Label49, despite their lower numbers.
    ''' </summary>
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Button30 As System.Windows.Forms.Button
    ''' <summary>
    ''' Label8 is declared here, right after Button30 and far from Label7 and Label9.
    ''' </summary>
    Friend WithEvents Label8 As System.Windows.Forms.Label
    ''' <summary>
    ''' Label83, Label82 and Label85 come in that order. Label84 appears only after PictureBox1 and
    ''' Label87, and Label86 is declared much later, after Panel6.
    ''' </summary>
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    ''' <summary>
    ''' Button89 and Button90 are declared in this stretch. Button91 comes after the group boxes,
    ''' and Button92 is declared inside the run led by Panel6.
    ''' </summary>
    Friend WithEvents Button89 As System.Windows.Forms.Button
    ''' <summary>
    ''' PictureBox1 is the only PictureBox field in this class, so a reference by field name to a
    ''' picture control means this one.
    ''' </summary>
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Button90 As System.Windows.Forms.Button
    ''' <summary>
    ''' Label89 is followed by Label92, Label91 and Label90 in reverse order, then by TextBox5 and
    ''' Label93.
    ''' </summary>
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    ''' <summary>
    ''' TextBox5 is the only text box declared apart from TextBox1 to TextBox4. It has the same type
    ''' and the same Friend WithEvents access as they do.
    ''' </summary>
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label93 As System.Windows.Forms.Label
    ''' <summary>
    ''' GroupBox2 through GroupBox6 are plain container fields. Nothing in these declarations says
    ''' which controls they hold.
    ''' </summary>
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Button91 sits between the group boxes and the link labels. As with every field here, where
    ''' it is declared says nothing about which group box, if any, holds it.
    ''' </summary>
    Friend WithEvents Button91 As System.Windows.Forms.Button
    ''' <summary>
    ''' LinkLabel1 to LinkLabel5 are declared here, and LinkLabel6 and LinkLabel7 are declared
    ''' separately at the end of the control list. Check both places when working on the link
    ''' labels.
    ''' </summary>
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    ''' <summary>
    ''' LinkLabel derives from Label, so these fields also carry every Label member, such as Text.
    ''' WithEvents lets a method handle their LinkClicked event through a Handles clause.
    ''' </summary>
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel4 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel5 As System.Windows.Forms.LinkLabel
    ''' <summary>
    ''' Panel8 opens a run of buttons from Button113 to Button147 and labels from Label135 to
    ''' Label166. The run is in ascending order but skips numbers, and the skipped ones, such as
    ''' Button114 or Button133, are declared much further down.
    ''' </summary>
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
    ''' <summary>
    ''' Labels and buttons in this run do not pair up by number; Label135 follows Button127, and
    ''' Label136 comes before Button129.
    ''' </summary>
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
    ''' <summary>
    ''' Label150 to Label158 run in unbroken order here. Label148 and Label149, which fall just
    ''' before them in number, are declared much later, next to Label162 and Label165.
    ''' </summary>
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
    ''' <summary>
    ''' Panel3, Panel10 and Panel11 are declared together. They are followed by Button148 to
    ''' Button183 and Label167 to Label203, which alternate roughly pair by pair.
    ''' </summary>
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Button148 and Button149 come before Label167, so a label's number is not the nearby button's
    ''' number shifted by a fixed amount.
    ''' </summary>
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
    Friend WithEvents Button154 As System.Windows.Forms.Button
    Friend WithEvents Label172 As System.Windows.Forms.Label
    ''' <summary>
    ''' Button155, Button156 and Button157 are declared back to back, which breaks the one-button,
    ''' one-label alternation around them.
    ''' </summary>
    Friend WithEvents Button155 As System.Windows.Forms.Button
    Friend WithEvents Button156 As System.Windows.Forms.Button
    Friend WithEvents Button157 As System.Windows.Forms.Button
    Friend WithEvents Label173 As System.Windows.Forms.Label
    Friend WithEvents Button158 As System.Windows.Forms.Button
    Friend WithEvents Label174 As System.Windows.Forms.Label
    Friend WithEvents Label175 As System.Windows.Forms.Label
    Friend WithEvents Button159 As System.Windows.Forms.Button
    Friend WithEvents Button160 As System.Windows.Forms.Button
    Friend WithEvents Label176 As System.Windows.Forms.Label
    Friend WithEvents Label177 As System.Windows.Forms.Label
    Friend WithEvents Label178 As System.Windows.Forms.Label
    Friend WithEvents Button161 As System.Windows.Forms.Button
    Friend WithEvents Label179 As System.Windows.Forms.Label
    Friend WithEvents Label180 As System.Windows.Forms.Label
    Friend WithEvents Label181 As System.Windows.Forms.Label
    Friend WithEvents Button162 As System.Windows.Forms.Button
    Friend WithEvents Label182 As System.Windows.Forms.Label
    Friend WithEvents Label183 As System.Windows.Forms.Label
    Friend WithEvents Label184 As System.Windows.Forms.Label
    Friend WithEvents Button163 As System.Windows.Forms.Button
    Friend WithEvents Label185 As System.Windows.Forms.Label
    Friend WithEvents Label186 As System.Windows.Forms.Label
    Friend WithEvents Label187 As System.Windows.Forms.Label
    ''' <summary>
    ''' From Button165 to Button182 the buttons come in consecutive pairs, such as Button165 and
    ''' Button166 or Button167 and Button168. One or two labels follow each pair.
    ''' </summary>
    Friend WithEvents Button164 As System.Windows.Forms.Button
    Friend WithEvents Label188 As System.Windows.Forms.Label
    Friend WithEvents Button165 As System.Windows.Forms.Button
    Friend WithEvents Button166 As System.Windows.Forms.Button
    Friend WithEvents Label189 As System.Windows.Forms.Label
    Friend WithEvents Button167 As System.Windows.Forms.Button
    Friend WithEvents Button168 As System.Windows.Forms.Button
    Friend WithEvents Label190 As System.Windows.Forms.Label
    Friend WithEvents Label191 As System.Windows.Forms.Label
    Friend WithEvents Button169 As System.Windows.Forms.Button
    Friend WithEvents Button170 As System.Windows.Forms.Button
    Friend WithEvents Label192 As System.Windows.Forms.Label
    Friend WithEvents Label193 As System.Windows.Forms.Label
    Friend WithEvents Button171 As System.Windows.Forms.Button
    Friend WithEvents Button172 As System.Windows.Forms.Button
    Friend WithEvents Label194 As System.Windows.Forms.Label
    Friend WithEvents Label195 As System.Windows.Forms.Label
    Friend WithEvents Button173 As System.Windows.Forms.Button
    Friend WithEvents Button174 As System.Windows.Forms.Button
    Friend WithEvents Label196 As System.Windows.Forms.Label
    Friend WithEvents Label197 As System.Windows.Forms.Label
    Friend WithEvents Button175 As System.Windows.Forms.Button
    Friend WithEvents Button176 As System.Windows.Forms.Button
    Friend WithEvents Label198 As System.Windows.Forms.Label
    Friend WithEvents Button177 As System.Windows.Forms.Button
    Friend WithEvents Button178 As System.Windows.Forms.Button
    Friend WithEvents Label199 As System.Windows.Forms.Label
    Friend WithEvents Button179 As System.Windows.Forms.Button
    Friend WithEvents Button180 As System.Windows.Forms.Button
    Friend WithEvents Label200 As System.Windows.Forms.Label
    Friend WithEvents Label201 As System.Windows.Forms.Label
    Friend WithEvents Button181 As System.Windows.Forms.Button
    Friend WithEvents Button182 As System.Windows.Forms.Button
    Friend WithEvents Label202 As System.Windows.Forms.Label
    Friend WithEvents Label203 As System.Windows.Forms.Label
    Friend WithEvents Button183 As System.Windows.Forms.Button
    ''' <summary>
    ''' Panel12 starts a run of Button185 to Button219 and Label204 to Label240 that skips many
    ''' numbers. For instance, Button186 and Button188 are declared near the end of the control
    ''' list, not here.
    ''' </summary>
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Button185 As System.Windows.Forms.Button
    Friend WithEvents Label204 As System.Windows.Forms.Label
    Friend WithEvents Button187 As System.Windows.Forms.Button
    Friend WithEvents Label206 As System.Windows.Forms.Label
    Friend WithEvents Label207 As System.Windows.Forms.Label
    Friend WithEvents Button189 As System.Windows.Forms.Button
    Friend WithEvents Label209 As System.Windows.Forms.Label
    ''' <summary>
    ''' Button190 and Button191 fall between Button189 and Button192 in number, but they are
    ''' declared much later, together with Button193 and Button184.
    ''' </summary>
    Friend WithEvents Button192 As System.Windows.Forms.Button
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
    ''' <summary>
    ''' Button219 closes the Panel12 run. Button217, which falls just before it in number, appears
    ''' later beside Button204.
    ''' </summary>
    Friend WithEvents Button219 As System.Windows.Forms.Button
    ''' <summary>
    ''' Panel6 leads a run of Button73 to Button88 plus Button92. The labels in it are Label86 and
    ''' then Label94 to Label114, which run in ascending order.
    ''' </summary>
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Button73 As System.Windows.Forms.Button
    Friend WithEvents Button74 As System.Windows.Forms.Button
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Button75 As System.Windows.Forms.Button
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Button76 As System.Windows.Forms.Button
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Button77 As System.Windows.Forms.Button
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Button78 As System.Windows.Forms.Button
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Button79 As System.Windows.Forms.Button
    Friend WithEvents Label98 As System.Windows.Forms.Label
    ''' <summary>
    ''' Button80, Button81 and Button82 are declared consecutively, with no labels between them.
    ''' </summary>
    Friend WithEvents Button80 As System.Windows.Forms.Button
    Friend WithEvents Button81 As System.Windows.Forms.Button
    Friend WithEvents Button82 As System.Windows.Forms.Button
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Button83 As System.Windows.Forms.Button
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Button84 As System.Windows.Forms.Button
    Friend WithEvents Button85 As System.Windows.Forms.Button
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Button86 As System.Windows.Forms.Button
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Button87 As System.Windows.Forms.Button
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Button88 As System.Windows.Forms.Button
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Button92 As System.Windows.Forms.Button
    Friend WithEvents Label114 As System.Windows.Forms.Label
    ''' <summary>
    ''' From here, Label50 to Label57 count up while Label67 down to Label58 count down, and the two
    ''' runs are interleaved. The buttons do the same: Button51 to Button61 ascend while Button70
    ''' down to Button62 descend, so Button70 is declared right after Button52. Label29 also sits in
    ''' this run, far from Label30.
    ''' </summary>
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Button51 As System.Windows.Forms.Button
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Button52 As System.Windows.Forms.Button
    Friend WithEvents Button70 As System.Windows.Forms.Button
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Button69 As System.Windows.Forms.Button
    Friend WithEvents Button53 As System.Windows.Forms.Button
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Button68 As System.Windows.Forms.Button
    Friend WithEvents Button54 As System.Windows.Forms.Button
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Button67 As System.Windows.Forms.Button
    Friend WithEvents Button55 As System.Windows.Forms.Button
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Button66 As System.Windows.Forms.Button
    Friend WithEvents Button56 As System.Windows.Forms.Button
    Friend WithEvents Label61 As System.Windows.Forms.Label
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
    ''' <summary>
    ''' Label130 to Label134 and Label145 to Label147 are declared here, away from Label135 to
    ''' Label144, which sit in the Panel8 run.
    ''' </summary>
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents Label147 As System.Windows.Forms.Label
    ''' <summary>
    ''' Button112, Button114, Button116 and Button118 to Button120 fall by number among the Panel8
    ''' buttons. Button114, for instance, lies between Button113 and Button115, yet it is declared
    ''' far below them.
    ''' </summary>
    Friend WithEvents Button112 As System.Windows.Forms.Button
    Friend WithEvents Button114 As System.Windows.Forms.Button
    Friend WithEvents Button116 As System.Windows.Forms.Button
    Friend WithEvents Button118 As System.Windows.Forms.Button
    Friend WithEvents Button119 As System.Windows.Forms.Button
    Friend WithEvents Button120 As System.Windows.Forms.Button
    ''' <summary>
    ''' Label205, Label165, Label162, Label149 and Label148 are declared in descending order. Each
    ''' number falls next to labels declared earlier; Label165, for instance, lies between Label164
    ''' and Label166.
    ''' </summary>
    Friend WithEvents Label205 As System.Windows.Forms.Label
    Friend WithEvents Label165 As System.Windows.Forms.Label
    Friend WithEvents Label162 As System.Windows.Forms.Label
    Friend WithEvents Label149 As System.Windows.Forms.Label
    Friend WithEvents Label148 As System.Windows.Forms.Label
    ''' <summary>
    ''' Button144, Button137, Button135 and Button133 also count down, and each slots between
    ''' buttons declared earlier; Button133, for example, lies between Button132 and Button134.
    ''' </summary>
    Friend WithEvents Button144 As System.Windows.Forms.Button
    Friend WithEvents Button137 As System.Windows.Forms.Button
    Friend WithEvents Button135 As System.Windows.Forms.Button
    Friend WithEvents Button133 As System.Windows.Forms.Button
    ''' <summary>
    ''' Button193, Button191, Button190 and Button184 count down and belong by number to the Panel12
    ''' range, though they are declared here.
    ''' </summary>
    Friend WithEvents Button193 As System.Windows.Forms.Button
    Friend WithEvents Button191 As System.Windows.Forms.Button
    Friend WithEvents Button190 As System.Windows.Forms.Button
    Friend WithEvents Button184 As System.Windows.Forms.Button
    ''' <summary>
    ''' Most of Label208, Label212 and Label214 to Label244 fall by number between labels of the
    ''' Panel12 run. Label231 is declared before Label229, and Label235 before Label233.
    ''' </summary>
    Friend WithEvents Label208 As System.Windows.Forms.Label
    Friend WithEvents Label212 As System.Windows.Forms.Label
    Friend WithEvents Button203 As System.Windows.Forms.Button
    Friend WithEvents Button200 As System.Windows.Forms.Button
    Friend WithEvents Label214 As System.Windows.Forms.Label
    Friend WithEvents Label217 As System.Windows.Forms.Label
    Friend WithEvents Label220 As System.Windows.Forms.Label
    Friend WithEvents Label223 As System.Windows.Forms.Label
    Friend WithEvents Label227 As System.Windows.Forms.Label
    Friend WithEvents Label231 As System.Windows.Forms.Label
    Friend WithEvents Label229 As System.Windows.Forms.Label
    Friend WithEvents Label235 As System.Windows.Forms.Label
    Friend WithEvents Label233 As System.Windows.Forms.Label
    Friend WithEvents Label241 As System.Windows.Forms.Label
    Friend WithEvents Label242 As System.Windows.Forms.Label
    Friend WithEvents Label243 As System.Windows.Forms.Label
    Friend WithEvents Label244 As System.Windows.Forms.Label
    ''' <summary>
    ''' Button204 and Button217 are declared here, next to Label246 and Label245, which are
    ''' themselves in reverse order.
    ''' </summary>
    Friend WithEvents Button204 As System.Windows.Forms.Button
    Friend WithEvents Button217 As System.Windows.Forms.Button
    Friend WithEvents Label246 As System.Windows.Forms.Label
    Friend WithEvents Label245 As System.Windows.Forms.Label
    ''' <summary>
    ''' Panel4 leads Button220 to Button231 and Label247 to Label258 in three groups, declared from
    ''' the highest numbers down. First come Button228, Button230 and Button231 with Label255 to
    ''' Label258, then Button225 and Button227 with Label251 to Label254, then Button220 to
    ''' Button223 with Label247 to Label250.
    ''' </summary>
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
    ''' <summary>
    ''' Label260 precedes Label259, and Button128 precedes Button126. By number, Button126 and
    ''' Button128 belong beside Button125, Button127 and Button129 in the Panel8 run.
    ''' </summary>
    Friend WithEvents Label260 As System.Windows.Forms.Label
    Friend WithEvents Button128 As System.Windows.Forms.Button
    Friend WithEvents Button126 As System.Windows.Forms.Button
    Friend WithEvents Label259 As System.Windows.Forms.Label
    ''' <summary>
    ''' Button188 and Button186 count down, and by number they belong beside Button185, Button187
    ''' and Button189 of the Panel12 run. Label262 is declared before Label261.
    ''' </summary>
    Friend WithEvents Button188 As System.Windows.Forms.Button
    Friend WithEvents Label262 As System.Windows.Forms.Label
    Friend WithEvents Button186 As System.Windows.Forms.Button
    Friend WithEvents Label261 As System.Windows.Forms.Label
    ''' <summary>
    ''' LinkLabel7 is declared before LinkLabel6, which is the last control field in the class.
    ''' </summary>
    Friend WithEvents LinkLabel7 As System.Windows.Forms.LinkLabel
    ''' <summary>
    ''' This ends the controls. The fields below hold working text and numbers, not controls.
    ''' </summary>
    Friend WithEvents LinkLabel6 As System.Windows.Forms.LinkLabel

    ''' <summary>
    ''' Dim at class level declares Private instance fields, not locals. Each form instance has its
    ''' own copy, and a value written while handling one button stays there for the next handler
    ''' until something assigns it again. String fields start as Nothing and Integer fields start as
    ''' 0. The &amp; operator treats Nothing like a zero-length string, but a member call on it,
    ''' such as .Substring or .Length, throws NullReferenceException.
    ''' </summary>
    Dim FirstValue As String
    ''' <summary>
    ''' The stem and short fields are stored apart from the length fields that follow. Nothing here
    ''' ties a length to its string, so after a stem changes, its length field keeps the old number
    ''' until it is set again.
    ''' </summary>
    Dim SecondValueStem As String
    ''' <summary>
    ''' ThirdValueStem and FourthValueStem start as Nothing. Len from Microsoft.VisualBasic returns
    ''' 0 for Nothing, while .Length on the same field throws: before any assignment,
    ''' Len(ThirdValueStem) is 0 but ThirdValueStem.Length raises NullReferenceException.
    ''' </summary>
    Dim ThirdValueStem As String
    Dim FourthValueStem As String
    ''' <summary>
    ''' SecondValueShort is a separate field from SecondValueStem. Strings are immutable, so
    ''' assigning a new string to one field never changes the other; code that keeps a short form in
    ''' step with its stem has to assign both.
    ''' </summary>
    Dim SecondValueShort As String
    ''' <summary>
    ''' MessageTail and MessageTag are both Strings with similar names. Using one where the other
    ''' was meant still compiles, and the mistake shows only at run time, if at all.
    ''' </summary>
    Dim MessageTail As String
    Dim MessageTag As String
    ''' <summary>
    ''' This String field shares its name with the Windows Forms Label type. Inside this class the
    ''' bare name Label means this field wherever a value is expected. That is why the control
    ''' declarations above spell out the type in full.
    ''' </summary>
    Dim Label As String
    ''' <summary>
    ''' Prefix, Middle and the fields after them are independent of one another. With Prefix set to
    ''' "a", Middle never assigned and Suffix set to "c", Prefix &amp; Middle &amp; Suffix gives
    ''' "ac".
    ''' </summary>
    Dim Prefix As String
    Dim Middle As String
    ''' <summary>
    ''' Separator is a String rather than a Char, so it may hold zero, one or several characters.
    ''' Nothing in the type limits it to one.
    ''' </summary>
    Dim Separator As String
    ''' <summary>
    ''' Suffix and Postfix are distinct fields, and writing one leaves the other unchanged.
    ''' </summary>
    Dim Suffix As String
    Dim Postfix As String
    ''' <summary>
    ''' BaseText and BaseLength do not track each other. If BaseText is set to "abcd" and BaseLength
    ''' is never assigned, BaseLength stays 0, not 4. If BaseLength was set to 4 and BaseText later
    ''' becomes "ab", BaseLength still reads 4.
    ''' </summary>
    Dim BaseText As String
    ''' <summary>
    ''' LastChar is a String, not a Char. It can hold more than one character or be Nothing, so code
    ''' that reads its first character needs it to hold at least one.
    ''' </summary>
    Dim LastChar As String
    ''' <summary>
    ''' These are 32-bit Integers, separate from the strings whose lengths their names suggest. They
    ''' start at 0 and change only when assigned.
    ''' </summary>
    Dim BaseLength As Integer
    ''' <summary>
    ''' SecondLength starts at 0. Integer division with \ by a field still at 0 throws
    ''' DivideByZeroException. The / operator instead converts both sides to Double and gives
    ''' Infinity, or NaN for 0 / 0, without throwing.
    ''' </summary>
    Dim SecondLength As Integer
    ''' <summary>
    ''' When ThirdLength is passed as the count to Substring, it must be zero or more and must not
    ''' reach past the end of the string. For a 5-character string, Substring(0, 6) throws
    ''' ArgumentOutOfRangeException.
    ''' </summary>
    Dim ThirdLength As Integer
    ''' <summary>
    ''' Visual Basic checks Integer arithmetic for overflow unless the project removes integer
    ''' overflow checks. Adding 1 to a FourthLength of 2,147,483,647 therefore throws
    ''' OverflowException rather than wrapping to a negative number.
    ''' </summary>
    Dim FourthLength As Integer
    ''' <summary>
    ''' _textValue16 is the only one of these fields with a leading underscore. Like the others, it
    ''' is Private to this class and starts as Nothing.
    ''' </summary>
    Dim _textValue16 As String

End Class
