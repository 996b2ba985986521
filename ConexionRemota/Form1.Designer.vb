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
        Me.Button_EmitirCFDi = New System.Windows.Forms.Button()
        Me.TextBox_RespuestaServicio = New System.Windows.Forms.TextBox()
        Me.Button_CancelarCFDi = New System.Windows.Forms.Button()
        Me.Button_ObtenerPDF = New System.Windows.Forms.Button()
        Me.Button_ObtenerDatosSucursal = New System.Windows.Forms.Button()
        Me.Button_ObtenerXMLReferencia = New System.Windows.Forms.Button()
        Me.Button_ObtenerXMLUUID = New System.Windows.Forms.Button()
        Me.Button_EnviarCFDi = New System.Windows.Forms.Button()
        Me.Button_GenerarTicket = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Button_EmitirCFDi
        '
        Me.Button_EmitirCFDi.Location = New System.Drawing.Point(13, 13)
        Me.Button_EmitirCFDi.Name = "Button_EmitirCFDi"
        Me.Button_EmitirCFDi.Size = New System.Drawing.Size(75, 23)
        Me.Button_EmitirCFDi.TabIndex = 0
        Me.Button_EmitirCFDi.Text = "Emitir CFDi"
        Me.Button_EmitirCFDi.UseVisualStyleBackColor = True
        '
        'TextBox_RespuestaServicio
        '
        Me.TextBox_RespuestaServicio.Location = New System.Drawing.Point(167, 12)
        Me.TextBox_RespuestaServicio.Multiline = True
        Me.TextBox_RespuestaServicio.Name = "TextBox_RespuestaServicio"
        Me.TextBox_RespuestaServicio.Size = New System.Drawing.Size(544, 259)
        Me.TextBox_RespuestaServicio.TabIndex = 1
        '
        'Button_CancelarCFDi
        '
        Me.Button_CancelarCFDi.Location = New System.Drawing.Point(13, 42)
        Me.Button_CancelarCFDi.Name = "Button_CancelarCFDi"
        Me.Button_CancelarCFDi.Size = New System.Drawing.Size(75, 23)
        Me.Button_CancelarCFDi.TabIndex = 2
        Me.Button_CancelarCFDi.Text = "Cancelar"
        Me.Button_CancelarCFDi.UseVisualStyleBackColor = True
        '
        'Button_ObtenerPDF
        '
        Me.Button_ObtenerPDF.Location = New System.Drawing.Point(13, 71)
        Me.Button_ObtenerPDF.Name = "Button_ObtenerPDF"
        Me.Button_ObtenerPDF.Size = New System.Drawing.Size(75, 23)
        Me.Button_ObtenerPDF.TabIndex = 3
        Me.Button_ObtenerPDF.Text = "PDF"
        Me.Button_ObtenerPDF.UseVisualStyleBackColor = True
        '
        'Button_ObtenerDatosSucursal
        '
        Me.Button_ObtenerDatosSucursal.Location = New System.Drawing.Point(13, 100)
        Me.Button_ObtenerDatosSucursal.Name = "Button_ObtenerDatosSucursal"
        Me.Button_ObtenerDatosSucursal.Size = New System.Drawing.Size(117, 23)
        Me.Button_ObtenerDatosSucursal.TabIndex = 4
        Me.Button_ObtenerDatosSucursal.Text = "Datos Sucursal"
        Me.Button_ObtenerDatosSucursal.UseVisualStyleBackColor = True
        '
        'Button_ObtenerXMLReferencia
        '
        Me.Button_ObtenerXMLReferencia.Location = New System.Drawing.Point(13, 129)
        Me.Button_ObtenerXMLReferencia.Name = "Button_ObtenerXMLReferencia"
        Me.Button_ObtenerXMLReferencia.Size = New System.Drawing.Size(117, 23)
        Me.Button_ObtenerXMLReferencia.TabIndex = 5
        Me.Button_ObtenerXMLReferencia.Text = "XML Referencia"
        Me.Button_ObtenerXMLReferencia.UseVisualStyleBackColor = True
        '
        'Button_ObtenerXMLUUID
        '
        Me.Button_ObtenerXMLUUID.Location = New System.Drawing.Point(13, 158)
        Me.Button_ObtenerXMLUUID.Name = "Button_ObtenerXMLUUID"
        Me.Button_ObtenerXMLUUID.Size = New System.Drawing.Size(117, 23)
        Me.Button_ObtenerXMLUUID.TabIndex = 6
        Me.Button_ObtenerXMLUUID.Text = "XML UUID"
        Me.Button_ObtenerXMLUUID.UseVisualStyleBackColor = True
        '
        'Button_EnviarCFDi
        '
        Me.Button_EnviarCFDi.Location = New System.Drawing.Point(13, 187)
        Me.Button_EnviarCFDi.Name = "Button_EnviarCFDi"
        Me.Button_EnviarCFDi.Size = New System.Drawing.Size(75, 23)
        Me.Button_EnviarCFDi.TabIndex = 7
        Me.Button_EnviarCFDi.Text = "Enviar"
        Me.Button_EnviarCFDi.UseVisualStyleBackColor = True
        '
        'Button_GenerarTicket
        '
        Me.Button_GenerarTicket.Location = New System.Drawing.Point(13, 216)
        Me.Button_GenerarTicket.Name = "Button_GenerarTicket"
        Me.Button_GenerarTicket.Size = New System.Drawing.Size(117, 23)
        Me.Button_GenerarTicket.TabIndex = 8
        Me.Button_GenerarTicket.Text = "Generar Ticket"
        Me.Button_GenerarTicket.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(723, 283)
        Me.Controls.Add(Me.Button_GenerarTicket)
        Me.Controls.Add(Me.Button_EnviarCFDi)
        Me.Controls.Add(Me.Button_ObtenerXMLUUID)
        Me.Controls.Add(Me.Button_ObtenerXMLReferencia)
        Me.Controls.Add(Me.Button_ObtenerDatosSucursal)
        Me.Controls.Add(Me.Button_ObtenerPDF)
        Me.Controls.Add(Me.Button_CancelarCFDi)
        Me.Controls.Add(Me.TextBox_RespuestaServicio)
        Me.Controls.Add(Me.Button_EmitirCFDi)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button_EmitirCFDi As System.Windows.Forms.Button
    Friend WithEvents TextBox_RespuestaServicio As System.Windows.Forms.TextBox
    Friend WithEvents Button_CancelarCFDi As System.Windows.Forms.Button
    Friend WithEvents Button_ObtenerPDF As System.Windows.Forms.Button
    Friend WithEvents Button_ObtenerDatosSucursal As System.Windows.Forms.Button
    Friend WithEvents Button_ObtenerXMLReferencia As System.Windows.Forms.Button
    Friend WithEvents Button_ObtenerXMLUUID As System.Windows.Forms.Button
    Friend WithEvents Button_EnviarCFDi As System.Windows.Forms.Button
    Friend WithEvents Button_GenerarTicket As System.Windows.Forms.Button

End Class
