''' <summary>
''' Lets the user drag this form by GroupPanel1: a press stores the cursor's screen offset from the
''' form's corner in X and Y, and moves with the left button held keep that offset fixed.
''' </summary>
Public Class Form3

    Dim NewPoint As New Point
    Dim X, Y As Integer

    Private Sub GroupPanel1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GroupPanel1.MouseDown
        X = Control.MousePosition.X - Me.Location.X
        Y = Control.MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub GroupPanel1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GroupPanel1.MouseMove
        If e.Button = MouseButtons.Left Then
            NewPoint = Control.MousePosition
            ' Pressing at (300,200) with the form at (250,180) stores (50,20), so a cursor at
            ' (400,260) puts the form at (350,240).
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub

    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        Me.Close()
    End Sub

    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
