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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Coins = New System.Windows.Forms.Label()
        Me.clickmul = New System.Windows.Forms.Label()
        Me.clickmulb1 = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Clickassistpersec = New System.Windows.Forms.Label()
        Me.coinspersec = New System.Windows.Forms.Label()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.ClickAssist = New System.Windows.Forms.Button()
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Old English Text MT", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(303, 229)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(137, 146)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Click Me"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Coins
        '
        Me.Coins.AutoSize = True
        Me.Coins.BackColor = System.Drawing.Color.Transparent
        Me.Coins.Font = New System.Drawing.Font("Comic Sans MS", 25.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Coins.Location = New System.Drawing.Point(321, -7)
        Me.Coins.Name = "Coins"
        Me.Coins.Size = New System.Drawing.Size(155, 48)
        Me.Coins.TabIndex = 1
        Me.Coins.Text = "Coins: 0"
        '
        'clickmul
        '
        Me.clickmul.AutoSize = True
        Me.clickmul.BackColor = System.Drawing.Color.Transparent
        Me.clickmul.Font = New System.Drawing.Font("Comic Sans MS", 11.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.clickmul.Location = New System.Drawing.Point(3, 41)
        Me.clickmul.Name = "clickmul"
        Me.clickmul.Size = New System.Drawing.Size(148, 23)
        Me.clickmul.TabIndex = 2
        Me.clickmul.Text = "Click Multiplyer: 1"
        '
        'clickmulb1
        '
        Me.clickmulb1.BackColor = System.Drawing.Color.Transparent
        Me.clickmulb1.Location = New System.Drawing.Point(12, 471)
        Me.clickmulb1.Name = "clickmulb1"
        Me.clickmulb1.Size = New System.Drawing.Size(106, 44)
        Me.clickmulb1.TabIndex = 3
        Me.clickmulb1.Text = "Click Multiplier Cost: 5"
        Me.clickmulb1.UseVisualStyleBackColor = False
        '
        'Timer1
        '
        '
        'Clickassistpersec
        '
        Me.Clickassistpersec.AutoSize = True
        Me.Clickassistpersec.BackColor = System.Drawing.Color.Transparent
        Me.Clickassistpersec.Font = New System.Drawing.Font("Comic Sans MS", 11.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Clickassistpersec.Location = New System.Drawing.Point(3, 64)
        Me.Clickassistpersec.Name = "Clickassistpersec"
        Me.Clickassistpersec.Size = New System.Drawing.Size(182, 23)
        Me.Clickassistpersec.TabIndex = 4
        Me.Clickassistpersec.Text = "Click Assists per sec: 0"
        '
        'coinspersec
        '
        Me.coinspersec.AutoSize = True
        Me.coinspersec.BackColor = System.Drawing.Color.Transparent
        Me.coinspersec.Font = New System.Drawing.Font("Comic Sans MS", 25.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coinspersec.Location = New System.Drawing.Point(-4, -7)
        Me.coinspersec.Name = "coinspersec"
        Me.coinspersec.Size = New System.Drawing.Size(134, 48)
        Me.coinspersec.TabIndex = 5
        Me.coinspersec.Text = "CPS: 0"
        '
        'Timer2
        '
        '
        'ClickAssist
        '
        Me.ClickAssist.Location = New System.Drawing.Point(633, 471)
        Me.ClickAssist.Name = "ClickAssist"
        Me.ClickAssist.Size = New System.Drawing.Size(91, 44)
        Me.ClickAssist.TabIndex = 6
        Me.ClickAssist.Text = "Click Assist Cost: 5"
        Me.ClickAssist.UseVisualStyleBackColor = True
        '
        'Timer3
        '
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(736, 527)
        Me.Controls.Add(Me.ClickAssist)
        Me.Controls.Add(Me.coinspersec)
        Me.Controls.Add(Me.Clickassistpersec)
        Me.Controls.Add(Me.clickmulb1)
        Me.Controls.Add(Me.clickmul)
        Me.Controls.Add(Me.Coins)
        Me.Controls.Add(Me.Button1)
        Me.Name = "Form1"
        Me.Text = "Clicker Test"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As Button
    Friend WithEvents Coins As Label
    Friend WithEvents clickmul As Label
    Friend WithEvents clickmulb1 As Button
    Friend WithEvents Timer1 As Timer
    Friend WithEvents Clickassistpersec As Label
    Friend WithEvents coinspersec As Label
    Friend WithEvents Timer2 As Timer
    Friend WithEvents ClickAssist As Button
    Friend WithEvents Timer3 As Timer
End Class
