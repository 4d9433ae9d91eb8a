<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Register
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Register))
        Me.AccessCode = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.License = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.EK = New System.Windows.Forms.TextBox
        Me.Check = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Key = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.ThisDate = New System.Windows.Forms.TextBox
        Me.Trial = New System.Windows.Forms.CheckBox
        Me.StartDate = New System.Windows.Forms.TextBox
        Me.Registered = New System.Windows.Forms.CheckBox
        Me.SuspendLayout()
        '
        'AccessCode
        '
        Me.AccessCode.Location = New System.Drawing.Point(78, 12)
        Me.AccessCode.Name = "AccessCode"
        Me.AccessCode.ReadOnly = True
        Me.AccessCode.Size = New System.Drawing.Size(325, 20)
        Me.AccessCode.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(2, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(73, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Access Code:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(28, 47)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(47, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "License:"
        '
        'License
        '
        Me.License.Location = New System.Drawing.Point(78, 44)
        Me.License.Name = "License"
        Me.License.Size = New System.Drawing.Size(325, 20)
        Me.License.TabIndex = 3
        '
        'Button1
        '
        Me.Button1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button1.Location = New System.Drawing.Point(120, 70)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "Register"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(225, 70)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 5
        Me.Button2.Text = "Cancel"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'EK
        '
        Me.EK.Location = New System.Drawing.Point(78, 116)
        Me.EK.Name = "EK"
        Me.EK.ReadOnly = True
        Me.EK.Size = New System.Drawing.Size(222, 20)
        Me.EK.TabIndex = 6
        '
        'Check
        '
        Me.Check.Location = New System.Drawing.Point(78, 142)
        Me.Check.Name = "Check"
        Me.Check.Size = New System.Drawing.Size(325, 20)
        Me.Check.TabIndex = 7
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(28, 145)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(41, 13)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Check:"
        '
        'Key
        '
        Me.Key.Location = New System.Drawing.Point(78, 179)
        Me.Key.Name = "Key"
        Me.Key.Size = New System.Drawing.Size(325, 20)
        Me.Key.TabIndex = 9
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(28, 182)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(28, 13)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Key:"
        '
        'ThisDate
        '
        Me.ThisDate.Location = New System.Drawing.Point(200, 235)
        Me.ThisDate.Name = "ThisDate"
        Me.ThisDate.Size = New System.Drawing.Size(100, 20)
        Me.ThisDate.TabIndex = 13
        '
        'Trial
        '
        Me.Trial.AutoSize = True
        Me.Trial.Checked = My.MySettings.Default.Trial
        Me.Trial.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Trial", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Trial.Location = New System.Drawing.Point(318, 235)
        Me.Trial.Name = "Trial"
        Me.Trial.Size = New System.Drawing.Size(46, 17)
        Me.Trial.TabIndex = 14
        Me.Trial.Text = "Trial"
        Me.Trial.UseVisualStyleBackColor = True
        '
        'StartDate
        '
        Me.StartDate.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "StartDate", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.StartDate.Location = New System.Drawing.Point(78, 235)
        Me.StartDate.Name = "StartDate"
        Me.StartDate.Size = New System.Drawing.Size(100, 20)
        Me.StartDate.TabIndex = 12
        Me.StartDate.Text = My.MySettings.Default.StartDate
        '
        'Registered
        '
        Me.Registered.AutoSize = True
        Me.Registered.Checked = My.MySettings.Default.Registered
        Me.Registered.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Registered", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Registered.Location = New System.Drawing.Point(322, 118)
        Me.Registered.Name = "Registered"
        Me.Registered.Size = New System.Drawing.Size(77, 17)
        Me.Registered.TabIndex = 11
        Me.Registered.Text = "Registered"
        Me.Registered.UseVisualStyleBackColor = True
        '
        'Register
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(413, 101)
        Me.ControlBox = False
        Me.Controls.Add(Me.Trial)
        Me.Controls.Add(Me.ThisDate)
        Me.Controls.Add(Me.StartDate)
        Me.Controls.Add(Me.Registered)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Key)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Check)
        Me.Controls.Add(Me.EK)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.License)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.AccessCode)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Register"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Register"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents AccessCode As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents License As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents EK As System.Windows.Forms.TextBox
    Friend WithEvents Check As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Key As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Registered As System.Windows.Forms.CheckBox
    Friend WithEvents StartDate As System.Windows.Forms.TextBox
    Friend WithEvents ThisDate As System.Windows.Forms.TextBox
    Friend WithEvents Trial As System.Windows.Forms.CheckBox
End Class
