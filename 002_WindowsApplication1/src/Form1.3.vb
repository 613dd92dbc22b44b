Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' These fields sit in the designer-managed region, so the Windows Forms designer rewrites them
    ''' when the form is saved, and hand edits here can be lost.
    ''' </summary>
    Friend WithEvents _textBox1 As System.Windows.Forms.TextBox
    Friend WithEvents _textBox2 As System.Windows.Forms.TextBox
    Friend WithEvents _textBox3 As System.Windows.Forms.TextBox
    Friend WithEvents _textBox4 As System.Windows.Forms.TextBox
    Friend WithEvents _label1 As System.Windows.Forms.Label
    Friend WithEvents _label3 As System.Windows.Forms.Label
    Friend WithEvents _label4 As System.Windows.Forms.Label
    Friend WithEvents _label5 As System.Windows.Forms.Label
    Friend WithEvents _label6 As System.Windows.Forms.Label
    Friend WithEvents _label7 As System.Windows.Forms.Label
    Friend WithEvents _panel1 As System.Windows.Forms.Panel
    Friend WithEvents _label2 As System.Windows.Forms.Label
    Friend WithEvents _label14 As System.Windows.Forms.Label
    Friend WithEvents _label13 As System.Windows.Forms.Label
    Friend WithEvents _label12 As System.Windows.Forms.Label
    Friend WithEvents _label11 As System.Windows.Forms.Label
    Friend WithEvents _label10 As System.Windows.Forms.Label
    ''' <summary>
    ''' Renaming a button field breaks every Handles clause that names it, so rename through the
    ''' designer or update those handlers together.
    ''' </summary>
    Friend WithEvents _button1 As System.Windows.Forms.Button
    Friend WithEvents _label9 As System.Windows.Forms.Label
    Friend WithEvents _label15 As System.Windows.Forms.Label
    Friend WithEvents _label16 As System.Windows.Forms.Label
    Friend WithEvents _label19 As System.Windows.Forms.Label
    Friend WithEvents _label18 As System.Windows.Forms.Label
    Friend WithEvents _label17 As System.Windows.Forms.Label
    Friend WithEvents _panel2 As System.Windows.Forms.Panel
    Friend WithEvents _button19 As System.Windows.Forms.Button
    Friend WithEvents _button7 As System.Windows.Forms.Button
    Friend WithEvents _button20 As System.Windows.Forms.Button
    Friend WithEvents _button4 As System.Windows.Forms.Button
    Friend WithEvents _button21 As System.Windows.Forms.Button
    Friend WithEvents _button8 As System.Windows.Forms.Button
    Friend WithEvents _button22 As System.Windows.Forms.Button
    Friend WithEvents _button2 As System.Windows.Forms.Button
    Friend WithEvents _button23 As System.Windows.Forms.Button
    Friend WithEvents _button9 As System.Windows.Forms.Button
    Friend WithEvents _label30 As System.Windows.Forms.Label
    Friend WithEvents _button5 As System.Windows.Forms.Button
    Friend WithEvents _label31 As System.Windows.Forms.Label
    Friend WithEvents _button10 As System.Windows.Forms.Button
    Friend WithEvents _label32 As System.Windows.Forms.Label
    Friend WithEvents _button3 As System.Windows.Forms.Button
    Friend WithEvents _label33 As System.Windows.Forms.Label
    Friend WithEvents _button11 As System.Windows.Forms.Button
    Friend WithEvents _label34 As System.Windows.Forms.Label
    Friend WithEvents _button24 As System.Windows.Forms.Button
    Friend WithEvents _button6 As System.Windows.Forms.Button
    Friend WithEvents _label20 As System.Windows.Forms.Label
    Friend WithEvents _label21 As System.Windows.Forms.Label
    Friend WithEvents _label22 As System.Windows.Forms.Label
    Friend WithEvents _label23 As System.Windows.Forms.Label
    Friend WithEvents _label24 As System.Windows.Forms.Label
    Friend WithEvents _button12 As System.Windows.Forms.Button
    Friend WithEvents _button37 As System.Windows.Forms.Button
    Friend WithEvents _button31 As System.Windows.Forms.Button
    Friend WithEvents _button38 As System.Windows.Forms.Button
    Friend WithEvents _button25 As System.Windows.Forms.Button
    Friend WithEvents _button39 As System.Windows.Forms.Button
    Friend WithEvents _button32 As System.Windows.Forms.Button
    Friend WithEvents _button40 As System.Windows.Forms.Button
    Friend WithEvents _button41 As System.Windows.Forms.Button
    Friend WithEvents _button33 As System.Windows.Forms.Button
    Friend WithEvents _label45 As System.Windows.Forms.Label

#End Region

End Class
