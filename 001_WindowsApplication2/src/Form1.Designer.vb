<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lstlista = New System.Windows.Forms.ListBox()
        Me.cmdCerrar = New System.Windows.Forms.Button()
        Me.cmdAdd = New System.Windows.Forms.Button()
        Me.txtNombre = New System.Windows.Forms.TextBox()
        Me.btndelete = New System.Windows.Forms.Button()
        Me.lblañadir = New System.Windows.Forms.Label()
        Me.txtselecion = New System.Windows.Forms.TextBox()
        Me.lblseleccion = New System.Windows.Forms.Label()
        Me.btnborrarsec = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lstlista
        '
        Me.lstlista.FormattingEnabled = True
        Me.lstlista.Location = New System.Drawing.Point(23, 84)
        Me.lstlista.Name = "lstlista"
        Me.lstlista.Size = New System.Drawing.Size(290, 290)
        Me.lstlista.TabIndex = 0
        '
        'cmdCerrar
        '
        Me.cmdCerrar.Location = New System.Drawing.Point(177, 413)
        Me.cmdCerrar.Name = "cmdCerrar"
        Me.cmdCerrar.Size = New System.Drawing.Size(136, 23)
        Me.cmdCerrar.TabIndex = 3
        Me.cmdCerrar.Text = "Cerrar"
        Me.cmdCerrar.UseVisualStyleBackColor = True
        '
        'cmdAdd
        '
        Me.cmdAdd.Location = New System.Drawing.Point(364, 171)
        Me.cmdAdd.Name = "cmdAdd"
        Me.cmdAdd.Size = New System.Drawing.Size(152, 23)
        Me.cmdAdd.TabIndex = 4
        Me.cmdAdd.Text = "Añadir"
        Me.cmdAdd.UseVisualStyleBackColor = True
        '
        'txtNombre
        '
        Me.txtNombre.Location = New System.Drawing.Point(342, 115)
        Me.txtNombre.Multiline = True
        Me.txtNombre.Name = "txtNombre"
        Me.txtNombre.Size = New System.Drawing.Size(194, 37)
        Me.txtNombre.TabIndex = 2
        '
        'btndelete
        '
        Me.btndelete.Location = New System.Drawing.Point(23, 413)
        Me.btndelete.Name = "btndelete"
        Me.btndelete.Size = New System.Drawing.Size(152, 23)
        Me.btndelete.TabIndex = 5
        Me.btndelete.Text = "borrar todo"
        Me.btndelete.UseVisualStyleBackColor = True
        '
        'lblañadir
        '
        Me.lblañadir.AutoSize = True
        Me.lblañadir.Location = New System.Drawing.Point(417, 84)
        Me.lblañadir.Name = "lblañadir"
        Me.lblañadir.Size = New System.Drawing.Size(37, 13)
        Me.lblañadir.TabIndex = 6
        Me.lblañadir.Text = "Añadir"
        '
        'txtselecion
        '
        Me.txtselecion.Location = New System.Drawing.Point(342, 287)
        Me.txtselecion.Multiline = True
        Me.txtselecion.Name = "txtselecion"
        Me.txtselecion.Size = New System.Drawing.Size(194, 41)
        Me.txtselecion.TabIndex = 7
        '
        'lblseleccion
        '
        Me.lblseleccion.AutoSize = True
        Me.lblseleccion.Location = New System.Drawing.Point(404, 262)
        Me.lblseleccion.Name = "lblseleccion"
        Me.lblseleccion.Size = New System.Drawing.Size(64, 13)
        Me.lblseleccion.TabIndex = 8
        Me.lblseleccion.Text = "selecionada"
        '
        'btnborrarsec
        '
        Me.btnborrarsec.Location = New System.Drawing.Point(380, 351)
        Me.btnborrarsec.Name = "btnborrarsec"
        Me.btnborrarsec.Size = New System.Drawing.Size(136, 23)
        Me.btnborrarsec.TabIndex = 9
        Me.btnborrarsec.Text = "borrar selecionada"
        Me.btnborrarsec.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AcceptButton = Me.cmdAdd
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(599, 483)
        Me.Controls.Add(Me.btnborrarsec)
        Me.Controls.Add(Me.lblseleccion)
        Me.Controls.Add(Me.txtselecion)
        Me.Controls.Add(Me.lblañadir)
        Me.Controls.Add(Me.btndelete)
        Me.Controls.Add(Me.cmdAdd)
        Me.Controls.Add(Me.cmdCerrar)
        Me.Controls.Add(Me.txtNombre)
        Me.Controls.Add(Me.lstlista)
        Me.Name = "Form1"
        Me.Text = "lista"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lstlista As System.Windows.Forms.ListBox
    Friend WithEvents cmdCerrar As System.Windows.Forms.Button
    Friend WithEvents cmdAdd As System.Windows.Forms.Button
    Friend WithEvents txtNombre As System.Windows.Forms.TextBox
    Friend WithEvents btndelete As System.Windows.Forms.Button
    Friend WithEvents lblañadir As System.Windows.Forms.Label
    Friend WithEvents txtselecion As System.Windows.Forms.TextBox
    Friend WithEvents lblseleccion As System.Windows.Forms.Label
    Friend WithEvents btnborrarsec As System.Windows.Forms.Button

End Class
