<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmwebregistratie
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblbedrijfsnaam = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblreturncode = New System.Windows.Forms.Label()
        Me.Butversturen = New System.Windows.Forms.Button()
        Me.txtantwoord = New System.Windows.Forms.TextBox()
        Me.Butsluiten = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(69, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Bedrijfsnaam:"
        '
        'lblbedrijfsnaam
        '
        Me.lblbedrijfsnaam.AutoSize = True
        Me.lblbedrijfsnaam.Location = New System.Drawing.Point(110, 15)
        Me.lblbedrijfsnaam.Name = "lblbedrijfsnaam"
        Me.lblbedrijfsnaam.Size = New System.Drawing.Size(0, 13)
        Me.lblbedrijfsnaam.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(65, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Returncode:"
        '
        'lblreturncode
        '
        Me.lblreturncode.AutoSize = True
        Me.lblreturncode.Location = New System.Drawing.Point(110, 40)
        Me.lblreturncode.Name = "lblreturncode"
        Me.lblreturncode.Size = New System.Drawing.Size(0, 13)
        Me.lblreturncode.TabIndex = 3
        '
        'Butversturen
        '
        Me.Butversturen.Location = New System.Drawing.Point(15, 70)
        Me.Butversturen.Name = "Butversturen"
        Me.Butversturen.Size = New System.Drawing.Size(113, 35)
        Me.Butversturen.TabIndex = 4
        Me.Butversturen.Text = "&Versturen"
        Me.Butversturen.UseVisualStyleBackColor = True
        '
        'txtantwoord
        '
        Me.txtantwoord.Location = New System.Drawing.Point(15, 115)
        Me.txtantwoord.Multiline = True
        Me.txtantwoord.Name = "txtantwoord"
        Me.txtantwoord.ReadOnly = True
        Me.txtantwoord.Size = New System.Drawing.Size(400, 80)
        Me.txtantwoord.TabIndex = 5
        '
        'Butsluiten
        '
        Me.Butsluiten.Location = New System.Drawing.Point(302, 205)
        Me.Butsluiten.Name = "Butsluiten"
        Me.Butsluiten.Size = New System.Drawing.Size(113, 35)
        Me.Butsluiten.TabIndex = 6
        Me.Butsluiten.Text = "&Sluiten"
        Me.Butsluiten.UseVisualStyleBackColor = True
        '
        'frmwebregistratie
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(430, 252)
        Me.Controls.Add(Me.Butsluiten)
        Me.Controls.Add(Me.txtantwoord)
        Me.Controls.Add(Me.Butversturen)
        Me.Controls.Add(Me.lblreturncode)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblbedrijfsnaam)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmwebregistratie"
        Me.Text = "Toegangscode opvragen"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblbedrijfsnaam As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblreturncode As System.Windows.Forms.Label
    Friend WithEvents Butversturen As System.Windows.Forms.Button
    Friend WithEvents txtantwoord As System.Windows.Forms.TextBox
    Friend WithEvents Butsluiten As System.Windows.Forms.Button
End Class
