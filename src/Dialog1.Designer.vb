<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dialog1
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
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'ListBox1
        '
        Me.ListBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 16
        Me.ListBox1.Items.AddRange(New Object() {"Οι πιο κοινες αντιστασεις στο εμποριο", "", "1ohm    1/4W ", "", "1.2ohm  1/4W ", "", "1.5ohm  1/4W ", "", "1.8ohm  1/4W", "", "2.2ohm  1/4W ", "", "2.7ohm  1/4W", "", "3.3ohm  1/4W", "", "3.9ohm  1/4W", "", "4.7ohm  1/4W", "", "5.6ohm  1/4W", "", "6.8ohm  1/4W", "", "8.2ohm  1/4W ", "", "10ohm   1/4W", "", "12ohm   1/4W", "", "15ohm   1/4W", "", "18ohm   1/4W", "", "22ohm   1/4W ", "", "27ohm   1/4W ", "", "33ohm   1/4W", "", "39ohm   1/4W ", "", "47ohm   1/4W", "", "56ohm   1/4W", "", "68ohm   1/4W", "", "82ohm   1/4W ", "", "100ohm  1/4W", "", "120ohm  1/4W", "", "150ohm  1/4W ", "", "180ohm  1/4W", "", "220ohm  1/4W", "", "270ohm  1/4W", "", "330ohm  1/4W", "", "390ohm  1/4W", "", "470ohm  1/4W", "", "560ohm  1/4W", "", "680ohm  1/4W ", "", "820ohm  1/4W", "", "1kohm   1/4W ", "", "1.2kohm 1/4W ", "", "1.5kohm 1/4W", "", "1.8kohm 1/4W ", "", "2.2kohm 1/4W ", "", "2.7kohm 1/4W ", "", "3.3kohm 1/4W ", "", "3.9kohm 1/4W", "", "4.7kohm 1/4W", "", "5.6kohm 1/4W ", "", "6.8kohm 1/4W ", "", "8.2kohm 1/4W ", "", "10kohm  1/4W ", "", "12kohm  1/4W", "", "15kohm  1/4W", "", "18kohm  1/4W", "", "22kohm  1/4W", "", "27kohm  1/4W", "", "33kohm  1/4W", "", "39kohm  1/4W ", "", "47kohm  1/4W", "", "56kohm  1/4W ", "", "68kohm  1/4W", "", "82kohm  1/4W", "", "100kohm 1/4W ", "", "120kohm 1/4W", "", "150kohm 1/4W ", "", "180kohm 1/4W", "", "220kohm 1/4W ", "", "270kohm 1/4W", "", "330kohm 1/4W ", "", "390kohm 1/4W", "", "470kohm 1/4W ", "", "560kohm 1/4W", "", "680khm  1/4W", "", "820kohm 1/4W", "", "1Mohm   1/4W", "", "1.2Mohm 1/4W ", "", "1.5Mohm 1/4W ", "", "1.8Mohm 1/4W", "", "2.2Mohm 1/4W ", "", "2.7Mohm 1/4W", "", "3.3Mohm 1/4W ", "", "3.9Mohm 1/4W", "", "4.7Mohm 1/4W", "", "5.6Mohm 1/4W", "", "6.8Mohm 1/4W ", "", "8.2Mohm 1/4W ", "", "10Mohm  1/4W "})
        Me.ListBox1.Location = New System.Drawing.Point(-3, -3)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(441, 292)
        Me.ListBox1.TabIndex = 2
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(178, 295)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "OK"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Dialog1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(435, 328)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ListBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Dialog1"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Πίνακας Τιμών"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Button1 As System.Windows.Forms.Button

End Class
