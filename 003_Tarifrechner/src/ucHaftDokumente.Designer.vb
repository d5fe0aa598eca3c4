Partial Class ucHaftDokumente

    Friend WithEvents grpAnlagen As genGroupBox

    Private Sub InitializeComponent()
        Me.grpAnlagen = New genGroupBox
        Me.grpAnlagen.Text = "Anlagen"
        Me.grpAnlagen.SetBounds(0, 0, 940, 40)
        Me.Controls.Add(Me.grpAnlagen)
        Me.Size = New System.Drawing.Size(945, 45)
    End Sub

End Class
