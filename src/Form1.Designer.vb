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
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.protagonist = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.antagonist = New System.Windows.Forms.Label()
        Me.locationCaption = New System.Windows.Forms.Label()
        Me.attackCaption = New System.Windows.Forms.Label()
        Me.local = New System.Windows.Forms.Label()
        Me.attack = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.mission = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(12, 48)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(377, 98)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "PRESS ENTER OR CLICK HERE TO GENERATE"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 162)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(63, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Protagonist:"
        '
        'protagonist
        '
        Me.protagonist.AutoSize = True
        Me.protagonist.Location = New System.Drawing.Point(113, 162)
        Me.protagonist.Name = "protagonist"
        Me.protagonist.Size = New System.Drawing.Size(0, 13)
        Me.protagonist.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(10, 184)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Antagonist:"
        '
        'antagonist
        '
        Me.antagonist.AutoSize = True
        Me.antagonist.Location = New System.Drawing.Point(113, 184)
        Me.antagonist.Name = "antagonist"
        Me.antagonist.Size = New System.Drawing.Size(0, 13)
        Me.antagonist.TabIndex = 4
        '
        'locationCaption
        '
        Me.locationCaption.AutoSize = True
        Me.locationCaption.Location = New System.Drawing.Point(10, 210)
        Me.locationCaption.Name = "locationCaption"
        Me.locationCaption.Size = New System.Drawing.Size(51, 13)
        Me.locationCaption.TabIndex = 5
        Me.locationCaption.Text = "Location:"
        '
        'attackCaption
        '
        Me.attackCaption.AutoSize = True
        Me.attackCaption.Location = New System.Drawing.Point(10, 234)
        Me.attackCaption.Name = "attackCaption"
        Me.attackCaption.Size = New System.Drawing.Size(91, 13)
        Me.attackCaption.TabIndex = 6
        Me.attackCaption.Text = "Method of attack:"
        '
        'local
        '
        Me.local.AutoSize = True
        Me.local.Location = New System.Drawing.Point(113, 210)
        Me.local.Name = "local"
        Me.local.Size = New System.Drawing.Size(0, 13)
        Me.local.TabIndex = 7
        '
        'attack
        '
        Me.attack.AutoSize = True
        Me.attack.Location = New System.Drawing.Point(113, 234)
        Me.attack.Name = "attack"
        Me.attack.Size = New System.Drawing.Size(0, 13)
        Me.attack.TabIndex = 8
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 262)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(55, 13)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Objective:"
        '
        'mission
        '
        Me.mission.AutoSize = True
        Me.mission.Location = New System.Drawing.Point(113, 262)
        Me.mission.Name = "mission"
        Me.mission.Size = New System.Drawing.Size(0, 13)
        Me.mission.TabIndex = 10
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(28, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(344, 25)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "GAME IDEA GENERATOR v.1.1"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(256, 305)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(126, 13)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "By BelvoZa, 2012"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(394, 327)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.mission)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.attack)
        Me.Controls.Add(Me.local)
        Me.Controls.Add(Me.attackCaption)
        Me.Controls.Add(Me.locationCaption)
        Me.Controls.Add(Me.antagonist)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.protagonist)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "Game Idea Generator"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents protagonist As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents antagonist As System.Windows.Forms.Label
    Friend WithEvents locationCaption As System.Windows.Forms.Label
    Friend WithEvents attackCaption As System.Windows.Forms.Label
    Friend WithEvents local As System.Windows.Forms.Label
    Friend WithEvents attack As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents mission As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label

End Class
