<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtBirthday = New System.Windows.Forms.MaskedTextBox()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.lstDateInfo = New System.Windows.Forms.ListBox()
        Me.lblBirthday = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'txtBirthday
        '
        Me.txtBirthday.Location = New System.Drawing.Point(33, 45)
        Me.txtBirthday.Mask = "00/00/0000"
        Me.txtBirthday.Name = "txtBirthday"
        Me.txtBirthday.Size = New System.Drawing.Size(225, 20)
        Me.txtBirthday.TabIndex = 0
        Me.txtBirthday.ValidatingType = GetType(Date)
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(98, 71)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(82, 30)
        Me.btnOK.TabIndex = 1
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'lstDateInfo
        '
        Me.lstDateInfo.FormattingEnabled = True
        Me.lstDateInfo.Location = New System.Drawing.Point(35, 125)
        Me.lstDateInfo.Name = "lstDateInfo"
        Me.lstDateInfo.Size = New System.Drawing.Size(223, 95)
        Me.lstDateInfo.TabIndex = 2
        '
        'lblBirthday
        '
        Me.lblBirthday.AutoSize = True
        Me.lblBirthday.Location = New System.Drawing.Point(78, 29)
        Me.lblBirthday.Name = "lblBirthday"
        Me.lblBirthday.Size = New System.Drawing.Size(133, 13)
        Me.lblBirthday.TabIndex = 3
        Me.lblBirthday.Text = "Please Enter Your Birthday"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(292, 266)
        Me.Controls.Add(Me.lblBirthday)
        Me.Controls.Add(Me.lstDateInfo)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.txtBirthday)
        Me.Name = "frmMain"
        Me.Text = "Date Example"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtBirthday As System.Windows.Forms.MaskedTextBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents lstDateInfo As System.Windows.Forms.ListBox
    Friend WithEvents lblBirthday As System.Windows.Forms.Label

End Class
