<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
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
        Me.btnClickCounter = New System.Windows.Forms.Button()
        Me.btnClickSpeedTest = New System.Windows.Forms.Button()
        Me.btnScoreboard = New System.Windows.Forms.Button()
        Me.pnlTool = New System.Windows.Forms.Panel()
        Me.SuspendLayout()
        '
        'btnClickCounter
        '
        Me.btnClickCounter.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClickCounter.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClickCounter.ForeColor = System.Drawing.Color.White
        Me.btnClickCounter.Location = New System.Drawing.Point(12, 12)
        Me.btnClickCounter.Name = "btnClickCounter"
        Me.btnClickCounter.Size = New System.Drawing.Size(150, 40)
        Me.btnClickCounter.TabIndex = 0
        Me.btnClickCounter.Text = "Click counter"
        Me.btnClickCounter.UseVisualStyleBackColor = True
        '
        'btnClickSpeedTest
        '
        Me.btnClickSpeedTest.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClickSpeedTest.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClickSpeedTest.ForeColor = System.Drawing.Color.White
        Me.btnClickSpeedTest.Location = New System.Drawing.Point(170, 12)
        Me.btnClickSpeedTest.Name = "btnClickSpeedTest"
        Me.btnClickSpeedTest.Size = New System.Drawing.Size(150, 40)
        Me.btnClickSpeedTest.TabIndex = 1
        Me.btnClickSpeedTest.Text = "Click speed test"
        Me.btnClickSpeedTest.UseVisualStyleBackColor = True
        '
        'btnScoreboard
        '
        Me.btnScoreboard.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnScoreboard.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnScoreboard.ForeColor = System.Drawing.Color.White
        Me.btnScoreboard.Location = New System.Drawing.Point(328, 12)
        Me.btnScoreboard.Name = "btnScoreboard"
        Me.btnScoreboard.Size = New System.Drawing.Size(150, 40)
        Me.btnScoreboard.TabIndex = 2
        Me.btnScoreboard.Text = "Scoreboard"
        Me.btnScoreboard.UseVisualStyleBackColor = True
        '
        'pnlTool
        '
        Me.pnlTool.Location = New System.Drawing.Point(0, 64)
        Me.pnlTool.Name = "pnlTool"
        Me.pnlTool.Size = New System.Drawing.Size(490, 423)
        Me.pnlTool.TabIndex = 3
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(490, 487)
        Me.Controls.Add(Me.pnlTool)
        Me.Controls.Add(Me.btnScoreboard)
        Me.Controls.Add(Me.btnClickSpeedTest)
        Me.Controls.Add(Me.btnClickCounter)
        Me.ForeColor = System.Drawing.Color.White
        Me.Name = "MainForm"
        Me.Text = "SimpleTools"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents btnClickCounter As Button
    Friend WithEvents btnClickSpeedTest As Button
    Friend WithEvents btnScoreboard As Button
    Friend WithEvents pnlTool As Panel
End Class
