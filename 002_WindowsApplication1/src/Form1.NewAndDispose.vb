' Calls InitializeComponent on construction and, when disposing, releases _components before the
' base form's own cleanup.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    #Region " Windows Form Designer generated code "
    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing Then
                If Not (_components Is Nothing) Then
                    _components.Dispose()
                End If
            End If
        Finally
            ' Sits in Finally so the base cleanup still runs if disposing _components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
    #End Region

End Class
