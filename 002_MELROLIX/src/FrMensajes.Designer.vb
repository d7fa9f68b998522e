<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrMensajes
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
    Me.components = New System.ComponentModel.Container()
    Me.RTBDisplay = New System.Windows.Forms.RichTextBox()
    Me.TimerCerrar = New System.Windows.Forms.Timer(Me.components)
    Me.TimerConecta = New System.Windows.Forms.Timer(Me.components)
    Me.SYSDBA = New MELROLIX.DataSetFirebird()
    CType(Me.SYSDBA, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'RTBDisplay
    '
    Me.RTBDisplay.Dock = System.Windows.Forms.DockStyle.Fill
    Me.RTBDisplay.Location = New System.Drawing.Point(0, 0)
    Me.RTBDisplay.Name = "RTBDisplay"
    Me.RTBDisplay.ReadOnly = True
    Me.RTBDisplay.Size = New System.Drawing.Size(484, 361)
    Me.RTBDisplay.TabIndex = 0
    Me.RTBDisplay.Text = ""
    '
    'TimerCerrar
    '
    Me.TimerCerrar.Interval = 2000
    '
    'TimerConecta
    '
    Me.TimerConecta.Interval = 2000
    '
    'SYSDBA
    '
    Me.SYSDBA.DataSetName = "DataSetFirebird"
    Me.SYSDBA.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    '
    'FrMensajes
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(484, 361)
    Me.Controls.Add(Me.RTBDisplay)
    Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
    Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
    Me.Name = "FrMensajes"
    Me.ShowIcon = False
    Me.ShowInTaskbar = False
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "Mensajes"
    CType(Me.SYSDBA, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)

  End Sub
  Friend WithEvents RTBDisplay As System.Windows.Forms.RichTextBox
  Friend WithEvents TimerCerrar As System.Windows.Forms.Timer
  Friend WithEvents TimerConecta As System.Windows.Forms.Timer
  Friend WithEvents SYSDBA As DataSetFirebird
End Class
