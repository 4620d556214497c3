<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Scoreboard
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
        Me.components = New System.ComponentModel.Container()
        Me.txtMinutes = New System.Windows.Forms.TextBox()
        Me.txtSeconds = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtT1 = New System.Windows.Forms.TextBox()
        Me.txtT2 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtT1S = New System.Windows.Forms.TextBox()
        Me.txtT2S = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.btnT1P = New System.Windows.Forms.Button()
        Me.btnT1M = New System.Windows.Forms.Button()
        Me.btnT2M = New System.Windows.Forms.Button()
        Me.btnT2P = New System.Windows.Forms.Button()
        Me.btnReset = New System.Windows.Forms.Button()
        Me.btnStart = New System.Windows.Forms.Button()
        Me.btnStop = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'txtMinutes
        '
        Me.txtMinutes.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.txtMinutes.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMinutes.ForeColor = System.Drawing.Color.White
        Me.txtMinutes.Location = New System.Drawing.Point(105, 60)
        Me.txtMinutes.Name = "txtMinutes"
        Me.txtMinutes.Size = New System.Drawing.Size(102, 62)
        Me.txtMinutes.TabIndex = 0
        Me.txtMinutes.Text = "0"
        Me.txtMinutes.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSeconds
        '
        Me.txtSeconds.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.txtSeconds.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSeconds.ForeColor = System.Drawing.Color.White
        Me.txtSeconds.Location = New System.Drawing.Point(257, 60)
        Me.txtSeconds.Name = "txtSeconds"
        Me.txtSeconds.Size = New System.Drawing.Size(102, 62)
        Me.txtSeconds.TabIndex = 1
        Me.txtSeconds.Text = "0"
        Me.txtSeconds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(215, 59)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(38, 55)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = ":"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(181, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 42)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Time"
        '
        'txtT1
        '
        Me.txtT1.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.txtT1.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtT1.ForeColor = System.Drawing.Color.White
        Me.txtT1.Location = New System.Drawing.Point(12, 147)
        Me.txtT1.Name = "txtT1"
        Me.txtT1.Size = New System.Drawing.Size(195, 62)
        Me.txtT1.TabIndex = 4
        Me.txtT1.Text = "HOME"
        Me.txtT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtT2
        '
        Me.txtT2.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.txtT2.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtT2.ForeColor = System.Drawing.Color.White
        Me.txtT2.Location = New System.Drawing.Point(257, 147)
        Me.txtT2.Name = "txtT2"
        Me.txtT2.Size = New System.Drawing.Size(203, 62)
        Me.txtT2.TabIndex = 5
        Me.txtT2.Text = "GUEST"
        Me.txtT2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(213, 154)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(38, 42)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "v"
        '
        'txtT1S
        '
        Me.txtT1S.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.txtT1S.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtT1S.ForeColor = System.Drawing.Color.White
        Me.txtT1S.Location = New System.Drawing.Point(12, 264)
        Me.txtT1S.Name = "txtT1S"
        Me.txtT1S.ReadOnly = True
        Me.txtT1S.Size = New System.Drawing.Size(195, 62)
        Me.txtT1S.TabIndex = 7
        Me.txtT1S.Text = "0"
        Me.txtT1S.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtT2S
        '
        Me.txtT2S.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.txtT2S.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtT2S.ForeColor = System.Drawing.Color.White
        Me.txtT2S.Location = New System.Drawing.Point(257, 264)
        Me.txtT2S.Name = "txtT2S"
        Me.txtT2S.ReadOnly = True
        Me.txtT2S.Size = New System.Drawing.Size(203, 62)
        Me.txtT2S.TabIndex = 8
        Me.txtT2S.Text = "0"
        Me.txtT2S.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(170, 214)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(121, 42)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Score"
        '
        'btnT1P
        '
        Me.btnT1P.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnT1P.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnT1P.ForeColor = System.Drawing.Color.White
        Me.btnT1P.Location = New System.Drawing.Point(12, 344)
        Me.btnT1P.Name = "btnT1P"
        Me.btnT1P.Size = New System.Drawing.Size(68, 67)
        Me.btnT1P.TabIndex = 10
        Me.btnT1P.Text = "+"
        Me.btnT1P.UseVisualStyleBackColor = True
        '
        'btnT1M
        '
        Me.btnT1M.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnT1M.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnT1M.ForeColor = System.Drawing.Color.White
        Me.btnT1M.Location = New System.Drawing.Point(86, 344)
        Me.btnT1M.Name = "btnT1M"
        Me.btnT1M.Size = New System.Drawing.Size(68, 67)
        Me.btnT1M.TabIndex = 11
        Me.btnT1M.Text = "-"
        Me.btnT1M.UseVisualStyleBackColor = True
        '
        'btnT2M
        '
        Me.btnT2M.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnT2M.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnT2M.ForeColor = System.Drawing.Color.White
        Me.btnT2M.Location = New System.Drawing.Point(392, 344)
        Me.btnT2M.Name = "btnT2M"
        Me.btnT2M.Size = New System.Drawing.Size(68, 67)
        Me.btnT2M.TabIndex = 13
        Me.btnT2M.Text = "-"
        Me.btnT2M.UseVisualStyleBackColor = True
        '
        'btnT2P
        '
        Me.btnT2P.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnT2P.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnT2P.ForeColor = System.Drawing.Color.White
        Me.btnT2P.Location = New System.Drawing.Point(318, 344)
        Me.btnT2P.Name = "btnT2P"
        Me.btnT2P.Size = New System.Drawing.Size(68, 67)
        Me.btnT2P.TabIndex = 12
        Me.btnT2P.Text = "+"
        Me.btnT2P.UseVisualStyleBackColor = True
        '
        'btnReset
        '
        Me.btnReset.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReset.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReset.ForeColor = System.Drawing.Color.White
        Me.btnReset.Location = New System.Drawing.Point(183, 344)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(99, 67)
        Me.btnReset.TabIndex = 14
        Me.btnReset.Text = "RESET"
        Me.btnReset.UseVisualStyleBackColor = True
        '
        'btnStart
        '
        Me.btnStart.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStart.ForeColor = System.Drawing.Color.White
        Me.btnStart.Location = New System.Drawing.Point(385, 59)
        Me.btnStart.Name = "btnStart"
        Me.btnStart.Size = New System.Drawing.Size(75, 33)
        Me.btnStart.TabIndex = 15
        Me.btnStart.Text = "Start"
        Me.btnStart.UseVisualStyleBackColor = True
        '
        'btnStop
        '
        Me.btnStop.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStop.ForeColor = System.Drawing.Color.White
        Me.btnStop.Location = New System.Drawing.Point(385, 91)
        Me.btnStop.Name = "btnStop"
        Me.btnStop.Size = New System.Drawing.Size(75, 33)
        Me.btnStop.TabIndex = 16
        Me.btnStop.Text = "Stop"
        Me.btnStop.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'Scoreboard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(490, 423)
        Me.Controls.Add(Me.btnStop)
        Me.Controls.Add(Me.btnStart)
        Me.Controls.Add(Me.btnReset)
        Me.Controls.Add(Me.btnT2M)
        Me.Controls.Add(Me.btnT2P)
        Me.Controls.Add(Me.btnT1M)
        Me.Controls.Add(Me.btnT1P)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtT2S)
        Me.Controls.Add(Me.txtT1S)
        Me.Controls.Add(Me.txtT2)
        Me.Controls.Add(Me.txtT1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtSeconds)
        Me.Controls.Add(Me.txtMinutes)
        Me.Controls.Add(Me.Label3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Scoreboard"
        Me.Text = "Scoreboard"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents txtMinutes As TextBox
    Friend WithEvents txtSeconds As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents txtT1 As TextBox
    Friend WithEvents txtT2 As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents txtT1S As TextBox
    Friend WithEvents txtT2S As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents btnT1P As Button
    Friend WithEvents btnT1M As Button
    Friend WithEvents btnT2M As Button
    Friend WithEvents btnT2P As Button
    Friend WithEvents btnReset As Button
    Friend WithEvents btnStart As Button
    Friend WithEvents btnStop As Button
    Friend WithEvents Timer1 As Timer
End Class
