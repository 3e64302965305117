<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class resultadoitem
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.tbresultado = New System.Windows.Forms.TextBox
        Me.tbwarnings = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'tbresultado
        '
        Me.tbresultado.Location = New System.Drawing.Point(12, 12)
        Me.tbresultado.Multiline = True
        Me.tbresultado.Name = "tbresultado"
        Me.tbresultado.ReadOnly = True
        Me.tbresultado.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.tbresultado.Size = New System.Drawing.Size(760, 440)
        Me.tbresultado.TabIndex = 0
        Me.tbresultado.WordWrap = False
        '
        'tbwarnings
        '
        Me.tbwarnings.Location = New System.Drawing.Point(12, 462)
        Me.tbwarnings.Multiline = True
        Me.tbwarnings.Name = "tbwarnings"
        Me.tbwarnings.ReadOnly = True
        Me.tbwarnings.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.tbwarnings.Size = New System.Drawing.Size(760, 90)
        Me.tbwarnings.TabIndex = 1
        '
        'resultadoitem
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 564)
        Me.Controls.Add(Me.tbwarnings)
        Me.Controls.Add(Me.tbresultado)
        Me.Name = "resultadoitem"
        Me.Text = "Resultado"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tbresultado As System.Windows.Forms.TextBox
    Friend WithEvents tbwarnings As System.Windows.Forms.TextBox
End Class
