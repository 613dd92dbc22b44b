''' <summary>
''' On load, shows a blocking message box saying the Java runtime is missing or corrupted, then
''' opens Form2 and closes itself; On Error Resume Next lets later steps run after any failing one.
''' </summary>
Public Class Form7

    Private Sub Form7_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        MsgBox("Sorry! Your Java Runtime Environment Seems To Be Either Corrupted Or Not Present! It An Essential Piece Of Software Without Which This Program Would Not Be Able To Run. Please Contact Brivelia At support@mail.example For Details To Obtain The Required Version Of Java.  Click On 'OK' To Go To The Main Menu.", MsgBoxStyle.OkOnly, "Alert!")
        Form2.Show()
        Me.Close()
    End Sub
End Class
