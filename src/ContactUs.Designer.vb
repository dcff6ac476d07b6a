Partial Class ContactUs
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents AuthorLbl As DevExpress.XtraEditors.LabelControl

    Private Sub InitializeComponent()
        Me.AuthorLbl = New DevExpress.XtraEditors.LabelControl()
        Me.SuspendLayout()
        '
        'AuthorLbl
        '
        Me.AuthorLbl.Appearance.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.AuthorLbl.Appearance.Options.UseFont = True
        Me.AuthorLbl.Location = New System.Drawing.Point(30, 30)
        Me.AuthorLbl.Name = "AuthorLbl"
        Me.AuthorLbl.TabIndex = 0
        Me.AuthorLbl.Text = "BY： sample_dev"
        '
        'ContactUs
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(300, 90)
        Me.Controls.Add(Me.AuthorLbl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ContactUs"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "打赏作者"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
