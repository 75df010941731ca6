<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class cdmcalcular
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
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.lbly = New System.Windows.Forms.Label()
        Me.lblz = New System.Windows.Forms.Label()
        Me.lblx = New System.Windows.Forms.Label()
        Me.btncalcular = New System.Windows.Forms.Button()
        Me.cdmsalir = New System.Windows.Forms.Button()
        Me.txtz = New System.Windows.Forms.TextBox()
        Me.txty = New System.Windows.Forms.TextBox()
        Me.txtx = New System.Windows.Forms.TextBox()
        Me.opty = New System.Windows.Forms.RadioButton()
        Me.optz = New System.Windows.Forms.RadioButton()
        Me.optx = New System.Windows.Forms.RadioButton()
        Me.SuspendLayout()
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape3, Me.LineShape2, Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(431, 345)
        Me.ShapeContainer1.TabIndex = 0
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape3
        '
        Me.LineShape3.Name = "LineShape3"
        Me.LineShape3.X1 = 122
        Me.LineShape3.X2 = 279
        Me.LineShape3.Y1 = 217
        Me.LineShape3.Y2 = 218
        '
        'LineShape2
        '
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 120
        Me.LineShape2.X2 = 278
        Me.LineShape2.Y1 = 62
        Me.LineShape2.Y2 = 217
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 119
        Me.LineShape1.X2 = 120
        Me.LineShape1.Y1 = 62
        Me.LineShape1.Y2 = 217
        '
        'lbly
        '
        Me.lbly.AutoSize = True
        Me.lbly.Location = New System.Drawing.Point(23, 134)
        Me.lbly.Name = "lbly"
        Me.lbly.Size = New System.Drawing.Size(14, 13)
        Me.lbly.TabIndex = 1
        Me.lbly.Text = "Y"
        '
        'lblz
        '
        Me.lblz.AutoSize = True
        Me.lblz.Location = New System.Drawing.Point(189, 89)
        Me.lblz.Name = "lblz"
        Me.lblz.Size = New System.Drawing.Size(12, 13)
        Me.lblz.TabIndex = 2
        Me.lblz.Text = "z"
        '
        'lblx
        '
        Me.lblx.AutoSize = True
        Me.lblx.Location = New System.Drawing.Point(167, 242)
        Me.lblx.Name = "lblx"
        Me.lblx.Size = New System.Drawing.Size(12, 13)
        Me.lblx.TabIndex = 3
        Me.lblx.Text = "x"
        '
        'btncalcular
        '
        Me.btncalcular.AccessibleDescription = ""
        Me.btncalcular.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.btncalcular.Location = New System.Drawing.Point(328, 237)
        Me.btncalcular.Name = "btncalcular"
        Me.btncalcular.Size = New System.Drawing.Size(61, 32)
        Me.btncalcular.TabIndex = 7
        Me.btncalcular.Text = "calcular"
        Me.btncalcular.UseVisualStyleBackColor = False
        '
        'cdmsalir
        '
        Me.cdmsalir.AccessibleDescription = " "
        Me.cdmsalir.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.cdmsalir.Location = New System.Drawing.Point(328, 290)
        Me.cdmsalir.Name = "cdmsalir"
        Me.cdmsalir.Size = New System.Drawing.Size(61, 32)
        Me.cdmsalir.TabIndex = 8
        Me.cdmsalir.Text = "salir"
        Me.cdmsalir.UseVisualStyleBackColor = False
        '
        'txtz
        '
        Me.txtz.Location = New System.Drawing.Point(219, 91)
        Me.txtz.Name = "txtz"
        Me.txtz.Size = New System.Drawing.Size(70, 20)
        Me.txtz.TabIndex = 9
        '
        'txty
        '
        Me.txty.Location = New System.Drawing.Point(43, 134)
        Me.txty.Name = "txty"
        Me.txty.Size = New System.Drawing.Size(70, 20)
        Me.txty.TabIndex = 10
        '
        'txtx
        '
        Me.txtx.Location = New System.Drawing.Point(192, 235)
        Me.txtx.Name = "txtx"
        Me.txtx.Size = New System.Drawing.Size(70, 20)
        Me.txtx.TabIndex = 11
        '
        'opty
        '
        Me.opty.AutoSize = True
        Me.opty.Location = New System.Drawing.Point(31, 233)
        Me.opty.Name = "opty"
        Me.opty.Size = New System.Drawing.Size(104, 17)
        Me.opty.TabIndex = 12
        Me.opty.TabStop = True
        Me.opty.Text = "cateto opuesto y"
        Me.opty.UseVisualStyleBackColor = True
        '
        'optz
        '
        Me.optz.AutoSize = True
        Me.optz.Location = New System.Drawing.Point(31, 298)
        Me.optz.Name = "optz"
        Me.optz.Size = New System.Drawing.Size(85, 17)
        Me.optz.TabIndex = 13
        Me.optz.TabStop = True
        Me.optz.Text = "hipotenuza z"
        Me.optz.UseVisualStyleBackColor = True
        '
        'optx
        '
        Me.optx.AutoSize = True
        Me.optx.Location = New System.Drawing.Point(31, 265)
        Me.optx.Name = "optx"
        Me.optx.Size = New System.Drawing.Size(116, 17)
        Me.optx.TabIndex = 14
        Me.optx.TabStop = True
        Me.optx.Text = "cateto adyacente x"
        Me.optx.UseVisualStyleBackColor = True
        '
        'cdmcalcular
        '
        Me.AcceptButton = Me.btncalcular
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ClientSize = New System.Drawing.Size(431, 345)
        Me.Controls.Add(Me.optx)
        Me.Controls.Add(Me.optz)
        Me.Controls.Add(Me.opty)
        Me.Controls.Add(Me.txtx)
        Me.Controls.Add(Me.txty)
        Me.Controls.Add(Me.txtz)
        Me.Controls.Add(Me.cdmsalir)
        Me.Controls.Add(Me.btncalcular)
        Me.Controls.Add(Me.lblx)
        Me.Controls.Add(Me.lblz)
        Me.Controls.Add(Me.lbly)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Name = "cdmcalcular"
        Me.Text = "teorema de pitagora"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape3 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents lbly As System.Windows.Forms.Label
    Friend WithEvents lblz As System.Windows.Forms.Label
    Friend WithEvents lblx As System.Windows.Forms.Label
    Friend WithEvents btncalcular As System.Windows.Forms.Button
    Friend WithEvents cdmsalir As System.Windows.Forms.Button
    Friend WithEvents txtz As System.Windows.Forms.TextBox
    Friend WithEvents txty As System.Windows.Forms.TextBox
    Friend WithEvents txtx As System.Windows.Forms.TextBox
    Friend WithEvents opty As System.Windows.Forms.RadioButton
    Friend WithEvents optz As System.Windows.Forms.RadioButton
    Friend WithEvents optx As System.Windows.Forms.RadioButton

End Class
