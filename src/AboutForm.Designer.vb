<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class AboutForm
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resourceManager As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AboutForm))
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Button5 = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.LabelC = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font(Resources.StringTable.GetString114(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(316, -3)
        Me.Label1.Name = Resources.StringTable.GetString119()
        Me.Label1.Size = New System.Drawing.Size(472, 33)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = Resources.StringTable.GetString119()
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font(Resources.StringTable.GetString114(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(316, 34)
        Me.Label2.Name = Resources.StringTable.GetString122()
        Me.Label2.Size = New System.Drawing.Size(472, 19)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = Resources.StringTable.GetString122()
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font(Resources.StringTable.GetString114(), 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Image = CType(resourceManager.GetObject(Resources.StringTable.GetString191()), System.Drawing.Image)
        Me.Button5.Location = New System.Drawing.Point(12, 398)
        Me.Button5.Name = Resources.StringTable.GetString192()
        Me.Button5.Size = New System.Drawing.Size(40, 40)
        Me.Button5.TabIndex = 23
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font(Resources.StringTable.GetString114(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(316, 53)
        Me.Label3.Name = Resources.StringTable.GetString193()
        Me.Label3.Size = New System.Drawing.Size(472, 19)
        Me.Label3.TabIndex = 24
        Me.Label3.Text = Resources.StringTable.GetString193()
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelC
        '
        Me.LabelC.BackColor = System.Drawing.Color.Transparent
        Me.LabelC.Font = New System.Drawing.Font(Resources.StringTable.GetString114(), 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelC.Location = New System.Drawing.Point(383, 365)
        Me.LabelC.Name = Resources.StringTable.GetString194()
        Me.LabelC.Size = New System.Drawing.Size(360, 27)
        Me.LabelC.TabIndex = 25
        Me.LabelC.Text = Resources.StringTable.GetString194()
        Me.LabelC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AboutForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.ControlBox = False
        Me.Controls.Add(Me.LabelC)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resourceManager.GetObject(Resources.StringTable.GetString127()), System.Drawing.Icon)
        Me.Name = Resources.StringTable.GetString195()
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = Resources.StringTable.GetString196()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LabelC As System.Windows.Forms.Label
End Class
