<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPeriodoMensual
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
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.BarraMenu = New RG.Controls.ctrBarraMenusDinamico()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.txtAnio = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtDallavio = New System.Windows.Forms.TextBox()
        Me.chk7 = New System.Windows.Forms.CheckBox()
        Me.chk8 = New System.Windows.Forms.CheckBox()
        Me.chk9 = New System.Windows.Forms.CheckBox()
        Me.chk10 = New System.Windows.Forms.CheckBox()
        Me.chk11 = New System.Windows.Forms.CheckBox()
        Me.chk1 = New System.Windows.Forms.CheckBox()
        Me.chk2 = New System.Windows.Forms.CheckBox()
        Me.chk3 = New System.Windows.Forms.CheckBox()
        Me.chk4 = New System.Windows.Forms.CheckBox()
        Me.chk5 = New System.Windows.Forms.CheckBox()
        Me.chk6 = New System.Windows.Forms.CheckBox()
        Me.chk12 = New System.Windows.Forms.CheckBox()
        Me.MensajeError = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.MensajeError, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.BarraMenu, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel1, 0, 1)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 85.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(696, 414)
        Me.TableLayoutPanel2.TabIndex = 1007
        '
        'BarraMenu
        '
        Me.BarraMenu.CerrarVisible = False
        Me.BarraMenu.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BarraMenu.HomeVisible = False
        Me.BarraMenu.ImprimirVisible = False
        Me.BarraMenu.Location = New System.Drawing.Point(3, 3)
        Me.BarraMenu.MinimizarVisible = False
        Me.BarraMenu.Name = "BarraMenu"
        Me.BarraMenu.OpcionesVisible = False
        Me.BarraMenu.Size = New System.Drawing.Size(690, 56)
        Me.BarraMenu.TabIndex = 1003
        Me.BarraMenu.Titulo = "App Name"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Outset
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 48.95398!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 51.04602!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 305.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.txtAnio, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.txtDallavio, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.chk7, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.chk8, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.chk9, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.chk10, 2, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.chk11, 2, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.chk1, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.chk2, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.chk3, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.chk4, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.chk5, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.chk6, 1, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.chk12, 2, 7)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(75, 81)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 8
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(546, 314)
        Me.TableLayoutPanel1.TabIndex = 1001
        '
        'txtAnio
        '
        Me.txtAnio.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.TableLayoutPanel1.SetColumnSpan(Me.txtAnio, 2)
        Me.txtAnio.Enabled = False
        Me.txtAnio.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAnio.Location = New System.Drawing.Point(121, 46)
        Me.txtAnio.MaxLength = 50
        Me.txtAnio.Name = "txtAnio"
        Me.txtAnio.Size = New System.Drawing.Size(111, 26)
        Me.txtAnio.TabIndex = 6
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(48, 49)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(65, 20)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Año (F5):"
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(22, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(91, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Dallavio (F4):"
        '
        'txtDallavio
        '
        Me.txtDallavio.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.TableLayoutPanel1.SetColumnSpan(Me.txtDallavio, 2)
        Me.txtDallavio.Enabled = False
        Me.txtDallavio.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDallavio.Location = New System.Drawing.Point(121, 7)
        Me.txtDallavio.Name = "txtDallavio"
        Me.txtDallavio.Size = New System.Drawing.Size(409, 26)
        Me.txtDallavio.TabIndex = 5
        '
        'chk7
        '
        Me.chk7.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.chk7.AutoSize = True
        Me.chk7.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk7.Location = New System.Drawing.Point(241, 86)
        Me.chk7.Name = "chk7"
        Me.chk7.Size = New System.Drawing.Size(59, 24)
        Me.chk7.TabIndex = 14
        Me.chk7.Text = "Julio"
        Me.chk7.UseVisualStyleBackColor = True
        '
        'chk8
        '
        Me.chk8.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.chk8.AutoSize = True
        Me.chk8.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk8.Location = New System.Drawing.Point(241, 125)
        Me.chk8.Name = "chk8"
        Me.chk8.Size = New System.Drawing.Size(72, 24)
        Me.chk8.TabIndex = 15
        Me.chk8.Text = "Agosto"
        Me.chk8.UseVisualStyleBackColor = True
        '
        'chk9
        '
        Me.chk9.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.chk9.AutoSize = True
        Me.chk9.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk9.Location = New System.Drawing.Point(241, 164)
        Me.chk9.Name = "chk9"
        Me.chk9.Size = New System.Drawing.Size(99, 24)
        Me.chk9.TabIndex = 17
        Me.chk9.Text = "Septiembre"
        Me.chk9.UseVisualStyleBackColor = True
        '
        'chk10
        '
        Me.chk10.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.chk10.AutoSize = True
        Me.chk10.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk10.Location = New System.Drawing.Point(241, 203)
        Me.chk10.Name = "chk10"
        Me.chk10.Size = New System.Drawing.Size(77, 24)
        Me.chk10.TabIndex = 19
        Me.chk10.Text = "Octubre"
        Me.chk10.UseVisualStyleBackColor = True
        '
        'chk11
        '
        Me.chk11.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.chk11.AutoSize = True
        Me.chk11.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk11.Location = New System.Drawing.Point(241, 242)
        Me.chk11.Name = "chk11"
        Me.chk11.Size = New System.Drawing.Size(95, 24)
        Me.chk11.TabIndex = 21
        Me.chk11.Text = "Noviembre"
        Me.chk11.UseVisualStyleBackColor = True
        '
        'chk1
        '
        Me.chk1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.chk1.AutoSize = True
        Me.chk1.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk1.Location = New System.Drawing.Point(121, 86)
        Me.chk1.Name = "chk1"
        Me.chk1.Size = New System.Drawing.Size(65, 24)
        Me.chk1.TabIndex = 12
        Me.chk1.Text = "Enero"
        Me.chk1.UseVisualStyleBackColor = True
        '
        'chk2
        '
        Me.chk2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.chk2.AutoSize = True
        Me.chk2.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk2.Location = New System.Drawing.Point(121, 125)
        Me.chk2.Name = "chk2"
        Me.chk2.Size = New System.Drawing.Size(76, 24)
        Me.chk2.TabIndex = 13
        Me.chk2.Text = "Febrero"
        Me.chk2.UseVisualStyleBackColor = True
        '
        'chk3
        '
        Me.chk3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.chk3.AutoSize = True
        Me.chk3.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk3.Location = New System.Drawing.Point(121, 164)
        Me.chk3.Name = "chk3"
        Me.chk3.Size = New System.Drawing.Size(65, 24)
        Me.chk3.TabIndex = 16
        Me.chk3.Text = "Marzo"
        Me.chk3.UseVisualStyleBackColor = True
        '
        'chk4
        '
        Me.chk4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.chk4.AutoSize = True
        Me.chk4.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk4.Location = New System.Drawing.Point(121, 203)
        Me.chk4.Name = "chk4"
        Me.chk4.Size = New System.Drawing.Size(58, 24)
        Me.chk4.TabIndex = 18
        Me.chk4.Text = "Abril"
        Me.chk4.UseVisualStyleBackColor = True
        '
        'chk5
        '
        Me.chk5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.chk5.AutoSize = True
        Me.chk5.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk5.Location = New System.Drawing.Point(121, 242)
        Me.chk5.Name = "chk5"
        Me.chk5.Size = New System.Drawing.Size(61, 24)
        Me.chk5.TabIndex = 20
        Me.chk5.Text = "Mayo"
        Me.chk5.UseVisualStyleBackColor = True
        '
        'chk6
        '
        Me.chk6.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.chk6.AutoSize = True
        Me.chk6.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk6.Location = New System.Drawing.Point(121, 281)
        Me.chk6.Name = "chk6"
        Me.chk6.Size = New System.Drawing.Size(63, 24)
        Me.chk6.TabIndex = 22
        Me.chk6.Text = "Junio"
        Me.chk6.UseVisualStyleBackColor = True
        '
        'chk12
        '
        Me.chk12.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.chk12.AutoSize = True
        Me.chk12.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk12.Location = New System.Drawing.Point(241, 281)
        Me.chk12.Name = "chk12"
        Me.chk12.Size = New System.Drawing.Size(91, 24)
        Me.chk12.TabIndex = 23
        Me.chk12.Text = "Diciembre"
        Me.chk12.UseVisualStyleBackColor = True
        '
        'MensajeError
        '
        Me.MensajeError.ContainerControl = Me
        '
        'frmPeriodoMensual
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(696, 414)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "frmPeriodoMensual"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmPeriodoMensual"
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.MensajeError, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents BarraMenu As RG.Controls.ctrBarraMenusDinamico
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents txtAnio As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtDallavio As System.Windows.Forms.TextBox
    Friend WithEvents chk7 As System.Windows.Forms.CheckBox
    Friend WithEvents chk8 As System.Windows.Forms.CheckBox
    Friend WithEvents chk9 As System.Windows.Forms.CheckBox
    Friend WithEvents chk10 As System.Windows.Forms.CheckBox
    Friend WithEvents chk11 As System.Windows.Forms.CheckBox
    Friend WithEvents chk1 As System.Windows.Forms.CheckBox
    Friend WithEvents chk2 As System.Windows.Forms.CheckBox
    Friend WithEvents chk3 As System.Windows.Forms.CheckBox
    Friend WithEvents chk4 As System.Windows.Forms.CheckBox
    Friend WithEvents chk5 As System.Windows.Forms.CheckBox
    Friend WithEvents chk6 As System.Windows.Forms.CheckBox
    Friend WithEvents chk12 As System.Windows.Forms.CheckBox
    Friend WithEvents MensajeError As System.Windows.Forms.ErrorProvider
End Class
