<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
      Me.components = New System.ComponentModel.Container
      Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
      Me.label10 = New System.Windows.Forms.Label
      Me.label9 = New System.Windows.Forms.Label
      Me.label5 = New System.Windows.Forms.Label
      Me.label6 = New System.Windows.Forms.Label
      Me.label7 = New System.Windows.Forms.Label
      Me.label8 = New System.Windows.Forms.Label
      Me.gbxUnixTime = New System.Windows.Forms.GroupBox
      Me.UtConverter8 = New UnixTime.UTConverter
      Me.UtConverter7 = New UnixTime.UTConverter
      Me.UtConverter6 = New UnixTime.UTConverter
      Me.UtConverter5 = New UnixTime.UTConverter
      Me.UtConverter4 = New UnixTime.UTConverter
      Me.UtConverter3 = New UnixTime.UTConverter
      Me.UtConverter2 = New UnixTime.UTConverter
      Me.UtConverter1 = New UnixTime.UTConverter
      Me.label1 = New System.Windows.Forms.Label
      Me.label2 = New System.Windows.Forms.Label
      Me.label3 = New System.Windows.Forms.Label
      Me.label4 = New System.Windows.Forms.Label
      Me.toolTip1 = New System.Windows.Forms.ToolTip(Me.components)
      Me.button1 = New System.Windows.Forms.Button
      Me.gbxUnixTime.SuspendLayout()
      Me.SuspendLayout()
      '
      'label10
      '
      Me.label10.AutoSize = True
      Me.label10.Location = New System.Drawing.Point(259, 156)
      Me.label10.Name = "label10"
      Me.label10.Size = New System.Drawing.Size(124, 13)
      Me.label10.TabIndex = 24
      Me.label10.Text = "Loaded with Date String:"
      '
      'label9
      '
      Me.label9.AutoSize = True
      Me.label9.Location = New System.Drawing.Point(259, 28)
      Me.label9.Name = "label9"
      Me.label9.Size = New System.Drawing.Size(123, 13)
      Me.label9.TabIndex = 23
      Me.label9.Text = "Loaded with UNIX Time:"
      '
      'label5
      '
      Me.label5.AutoSize = True
      Me.label5.Location = New System.Drawing.Point(26, 175)
      Me.label5.Name = "label5"
      Me.label5.Size = New System.Drawing.Size(216, 13)
      Me.label5.TabIndex = 15
      Me.label5.Text = "Convert on Click On/Direction Set To UNIX:"
      '
      'label6
      '
      Me.label6.AutoSize = True
      Me.label6.Location = New System.Drawing.Point(27, 201)
      Me.label6.Name = "label6"
      Me.label6.Size = New System.Drawing.Size(215, 13)
      Me.label6.TabIndex = 16
      Me.label6.Text = "Convert On Click On/Direction Set To Date:"
      '
      'label7
      '
      Me.label7.AutoSize = True
      Me.label7.Location = New System.Drawing.Point(24, 227)
      Me.label7.Name = "label7"
      Me.label7.Size = New System.Drawing.Size(218, 13)
      Me.label7.TabIndex = 17
      Me.label7.Text = "Convert On Click Off/Direction Set To UNIX:"
      '
      'label8
      '
      Me.label8.AutoSize = True
      Me.label8.Location = New System.Drawing.Point(27, 253)
      Me.label8.Name = "label8"
      Me.label8.Size = New System.Drawing.Size(215, 13)
      Me.label8.TabIndex = 18
      Me.label8.Text = "Convert On Click Off/Direction Set To Date:"
      '
      'gbxUnixTime
      '
      Me.gbxUnixTime.Controls.Add(Me.UtConverter8)
      Me.gbxUnixTime.Controls.Add(Me.UtConverter7)
      Me.gbxUnixTime.Controls.Add(Me.UtConverter6)
      Me.gbxUnixTime.Controls.Add(Me.UtConverter5)
      Me.gbxUnixTime.Controls.Add(Me.UtConverter4)
      Me.gbxUnixTime.Controls.Add(Me.UtConverter3)
      Me.gbxUnixTime.Controls.Add(Me.UtConverter2)
      Me.gbxUnixTime.Controls.Add(Me.UtConverter1)
      Me.gbxUnixTime.Controls.Add(Me.label10)
      Me.gbxUnixTime.Controls.Add(Me.label9)
      Me.gbxUnixTime.Controls.Add(Me.label5)
      Me.gbxUnixTime.Controls.Add(Me.label6)
      Me.gbxUnixTime.Controls.Add(Me.label7)
      Me.gbxUnixTime.Controls.Add(Me.label8)
      Me.gbxUnixTime.Controls.Add(Me.label1)
      Me.gbxUnixTime.Controls.Add(Me.label2)
      Me.gbxUnixTime.Controls.Add(Me.label3)
      Me.gbxUnixTime.Controls.Add(Me.label4)
      Me.gbxUnixTime.Location = New System.Drawing.Point(12, 12)
      Me.gbxUnixTime.Name = "gbxUnixTime"
      Me.gbxUnixTime.Size = New System.Drawing.Size(431, 287)
      Me.gbxUnixTime.TabIndex = 17
      Me.gbxUnixTime.TabStop = False
      Me.gbxUnixTime.Text = "UNIX-Date Control Test"
      '
      'UtConverter8
      '
      Me.UtConverter8.ConvertOnClick = False
      Me.UtConverter8.CurrentDirection = UnixTime.UTConverter.Direction.Normal
      Me.UtConverter8.Location = New System.Drawing.Point(244, 250)
      Me.UtConverter8.Name = "UtConverter8"
      Me.UtConverter8.Size = New System.Drawing.Size(165, 20)
      Me.UtConverter8.TabIndex = 32
      '
      'UtConverter7
      '
      Me.UtConverter7.ConvertOnClick = False
      Me.UtConverter7.CurrentDirection = UnixTime.UTConverter.Direction.Inverse
      Me.UtConverter7.Location = New System.Drawing.Point(244, 224)
      Me.UtConverter7.Name = "UtConverter7"
      Me.UtConverter7.Size = New System.Drawing.Size(165, 20)
      Me.UtConverter7.TabIndex = 31
      '
      'UtConverter6
      '
      Me.UtConverter6.ConvertOnClick = True
      Me.UtConverter6.CurrentDirection = UnixTime.UTConverter.Direction.Normal
      Me.UtConverter6.Location = New System.Drawing.Point(244, 198)
      Me.UtConverter6.Name = "UtConverter6"
      Me.UtConverter6.Size = New System.Drawing.Size(165, 20)
      Me.UtConverter6.TabIndex = 30
      '
      'UtConverter5
      '
      Me.UtConverter5.ConvertOnClick = True
      Me.UtConverter5.CurrentDirection = UnixTime.UTConverter.Direction.Inverse
      Me.UtConverter5.Location = New System.Drawing.Point(244, 172)
      Me.UtConverter5.Name = "UtConverter5"
      Me.UtConverter5.Size = New System.Drawing.Size(165, 20)
      Me.UtConverter5.TabIndex = 29
      '
      'UtConverter4
      '
      Me.UtConverter4.ConvertOnClick = False
      Me.UtConverter4.CurrentDirection = UnixTime.UTConverter.Direction.Normal
      Me.UtConverter4.Location = New System.Drawing.Point(244, 122)
      Me.UtConverter4.Name = "UtConverter4"
      Me.UtConverter4.Size = New System.Drawing.Size(165, 20)
      Me.UtConverter4.TabIndex = 28
      '
      'UtConverter3
      '
      Me.UtConverter3.ConvertOnClick = False
      Me.UtConverter3.CurrentDirection = UnixTime.UTConverter.Direction.Inverse
      Me.UtConverter3.Location = New System.Drawing.Point(244, 96)
      Me.UtConverter3.Name = "UtConverter3"
      Me.UtConverter3.Size = New System.Drawing.Size(165, 20)
      Me.UtConverter3.TabIndex = 27
      '
      'UtConverter2
      '
      Me.UtConverter2.ConvertOnClick = True
      Me.UtConverter2.CurrentDirection = UnixTime.UTConverter.Direction.Normal
      Me.UtConverter2.Location = New System.Drawing.Point(244, 70)
      Me.UtConverter2.Name = "UtConverter2"
      Me.UtConverter2.Size = New System.Drawing.Size(165, 20)
      Me.UtConverter2.TabIndex = 26
      '
      'UtConverter1
      '
      Me.UtConverter1.ConvertOnClick = True
      Me.UtConverter1.CurrentDirection = UnixTime.UTConverter.Direction.Inverse
      Me.UtConverter1.Location = New System.Drawing.Point(244, 44)
      Me.UtConverter1.Name = "UtConverter1"
      Me.UtConverter1.Size = New System.Drawing.Size(165, 20)
      Me.UtConverter1.TabIndex = 25
      '
      'label1
      '
      Me.label1.AutoSize = True
      Me.label1.Location = New System.Drawing.Point(26, 47)
      Me.label1.Name = "label1"
      Me.label1.Size = New System.Drawing.Size(216, 13)
      Me.label1.TabIndex = 6
      Me.label1.Text = "Convert on Click On/Direction Set To UNIX:"
      '
      'label2
      '
      Me.label2.AutoSize = True
      Me.label2.Location = New System.Drawing.Point(27, 73)
      Me.label2.Name = "label2"
      Me.label2.Size = New System.Drawing.Size(215, 13)
      Me.label2.TabIndex = 7
      Me.label2.Text = "Convert On Click On/Direction Set To Date:"
      '
      'label3
      '
      Me.label3.AutoSize = True
      Me.label3.Location = New System.Drawing.Point(24, 99)
      Me.label3.Name = "label3"
      Me.label3.Size = New System.Drawing.Size(218, 13)
      Me.label3.TabIndex = 8
      Me.label3.Text = "Convert On Click Off/Direction Set To UNIX:"
      '
      'label4
      '
      Me.label4.AutoSize = True
      Me.label4.Location = New System.Drawing.Point(27, 125)
      Me.label4.Name = "label4"
      Me.label4.Size = New System.Drawing.Size(215, 13)
      Me.label4.TabIndex = 9
      Me.label4.Text = "Convert On Click Off/Direction Set To Date:"
      '
      'button1
      '
      Me.button1.Location = New System.Drawing.Point(330, 305)
      Me.button1.Name = "button1"
      Me.button1.Size = New System.Drawing.Size(75, 23)
      Me.button1.TabIndex = 16
      Me.button1.Text = "E&xit"
      Me.button1.UseVisualStyleBackColor = True
      '
      'Form1
      '
      Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
      Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
      Me.ClientSize = New System.Drawing.Size(464, 350)
      Me.Controls.Add(Me.gbxUnixTime)
      Me.Controls.Add(Me.button1)
      Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
      Me.Name = "Form1"
      Me.Text = "UNIX Time to Date Conversion Control"
      Me.gbxUnixTime.ResumeLayout(False)
      Me.gbxUnixTime.PerformLayout()
      Me.ResumeLayout(False)

    End Sub
    Private WithEvents label10 As System.Windows.Forms.Label
    Private WithEvents label9 As System.Windows.Forms.Label
    Private WithEvents label5 As System.Windows.Forms.Label
    Private WithEvents label6 As System.Windows.Forms.Label
    Private WithEvents label7 As System.Windows.Forms.Label
    Private WithEvents label8 As System.Windows.Forms.Label
    Private WithEvents gbxUnixTime As System.Windows.Forms.GroupBox
    Private WithEvents label1 As System.Windows.Forms.Label
    Private WithEvents label2 As System.Windows.Forms.Label
    Private WithEvents label3 As System.Windows.Forms.Label
    Private WithEvents label4 As System.Windows.Forms.Label
    Private WithEvents toolTip1 As System.Windows.Forms.ToolTip
    Private WithEvents button1 As System.Windows.Forms.Button
    Friend WithEvents UtConverter8 As UnixTime.UTConverter
    Friend WithEvents UtConverter7 As UnixTime.UTConverter
    Friend WithEvents UtConverter6 As UnixTime.UTConverter
    Friend WithEvents UtConverter5 As UnixTime.UTConverter
    Friend WithEvents UtConverter4 As UnixTime.UTConverter
    Friend WithEvents UtConverter3 As UnixTime.UTConverter
    Friend WithEvents UtConverter2 As UnixTime.UTConverter
    Friend WithEvents UtConverter1 As UnixTime.UTConverter

  End Class
