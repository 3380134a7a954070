<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.txtPath = New System.Windows.Forms.TextBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.cmdImportarSIPE = New System.Windows.Forms.Button()
        Me.cmdBuscarPath = New System.Windows.Forms.Button()
        Me.lblMessage = New System.Windows.Forms.Label()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.cmdImportarDalteria = New System.Windows.Forms.Button()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TempDataSet = New SipeDalteria.tempDataSet()
        Me.DALTERIATableAdapter = New SipeDalteria.tempDataSetTableAdapters.DALTERIATableAdapter()
        Me.cmdGuardarConfiguracion = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.txtSelectedFile = New System.Windows.Forms.TextBox()
        Me.cmdEportarGridExcel = New System.Windows.Forms.Button()
        Me.cmdDataSetToXLS = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cbDALTERIA = New System.Windows.Forms.CheckBox()
        Me.cbSIPE = New System.Windows.Forms.CheckBox()
        Me.cmdDataTableToCSV = New System.Windows.Forms.Button()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.cancelAsyncButton = New System.Windows.Forms.Button()
        Me.BackgroundWorker2 = New System.ComponentModel.BackgroundWorker()
        Me.ProgressBar2 = New System.Windows.Forms.ProgressBar()
        Me.cancelAsyncButton2 = New System.Windows.Forms.Button()
        Me.lblMessage2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TempDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(330, 338)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(304, 23)
        Me.ProgressBar1.TabIndex = 0
        '
        'txtPath
        '
        Me.txtPath.Location = New System.Drawing.Point(16, 308)
        Me.txtPath.Name = "txtPath"
        Me.txtPath.Size = New System.Drawing.Size(198, 20)
        Me.txtPath.TabIndex = 1
        '
        'DataGridView1
        '
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(16, 10)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(855, 279)
        Me.DataGridView1.TabIndex = 4
        '
        'cmdImportarSIPE
        '
        Me.cmdImportarSIPE.Location = New System.Drawing.Point(646, 407)
        Me.cmdImportarSIPE.Name = "cmdImportarSIPE"
        Me.cmdImportarSIPE.Size = New System.Drawing.Size(110, 34)
        Me.cmdImportarSIPE.TabIndex = 7
        Me.cmdImportarSIPE.Text = "Importar datos de SIPE"
        Me.cmdImportarSIPE.UseVisualStyleBackColor = True
        '
        'cmdBuscarPath
        '
        Me.cmdBuscarPath.Location = New System.Drawing.Point(220, 305)
        Me.cmdBuscarPath.Name = "cmdBuscarPath"
        Me.cmdBuscarPath.Size = New System.Drawing.Size(106, 27)
        Me.cmdBuscarPath.TabIndex = 9
        Me.cmdBuscarPath.Text = "Buscar directorio"
        Me.cmdBuscarPath.UseVisualStyleBackColor = True
        '
        'lblMessage
        '
        Me.lblMessage.AutoSize = True
        Me.lblMessage.Location = New System.Drawing.Point(330, 364)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(10, 13)
        Me.lblMessage.TabIndex = 10
        Me.lblMessage.Text = "."
        '
        'cmdImportarDalteria
        '
        Me.cmdImportarDalteria.Location = New System.Drawing.Point(645, 338)
        Me.cmdImportarDalteria.Name = "cmdImportarDalteria"
        Me.cmdImportarDalteria.Size = New System.Drawing.Size(110, 34)
        Me.cmdImportarDalteria.TabIndex = 11
        Me.cmdImportarDalteria.Text = "Importar datos de DALTERIA"
        Me.cmdImportarDalteria.UseVisualStyleBackColor = True
        '
        'BindingSource1
        '
        Me.BindingSource1.DataMember = "DALTERIA"
        Me.BindingSource1.DataSource = Me.TempDataSet
        '
        'TempDataSet
        '
        Me.TempDataSet.DataSetName = "tempDataSet"
        Me.TempDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DALTERIATableAdapter
        '
        Me.DALTERIATableAdapter.ClearBeforeFill = True
        '
        'cmdGuardarConfiguracion
        '
        Me.cmdGuardarConfiguracion.Location = New System.Drawing.Point(330, 494)
        Me.cmdGuardarConfiguracion.Name = "cmdGuardarConfiguracion"
        Me.cmdGuardarConfiguracion.Size = New System.Drawing.Size(126, 30)
        Me.cmdGuardarConfiguracion.TabIndex = 13
        Me.cmdGuardarConfiguracion.Text = "Guardar configuración"
        Me.cmdGuardarConfiguracion.UseVisualStyleBackColor = True
        Me.cmdGuardarConfiguracion.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(13, 292)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(52, 13)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "Directorio"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(16, 338)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(310, 186)
        Me.ListBox1.TabIndex = 16
        '
        'txtSelectedFile
        '
        Me.txtSelectedFile.Location = New System.Drawing.Point(330, 308)
        Me.txtSelectedFile.Name = "txtSelectedFile"
        Me.txtSelectedFile.Size = New System.Drawing.Size(420, 20)
        Me.txtSelectedFile.TabIndex = 18
        '
        'cmdEportarGridExcel
        '
        Me.cmdEportarGridExcel.Location = New System.Drawing.Point(762, 482)
        Me.cmdEportarGridExcel.Name = "cmdEportarGridExcel"
        Me.cmdEportarGridExcel.Size = New System.Drawing.Size(110, 30)
        Me.cmdEportarGridExcel.TabIndex = 19
        Me.cmdEportarGridExcel.Text = "Exportar Grid Excel"
        Me.cmdEportarGridExcel.UseVisualStyleBackColor = True
        Me.cmdEportarGridExcel.Visible = False
        '
        'cmdDataSetToXLS
        '
        Me.cmdDataSetToXLS.Location = New System.Drawing.Point(464, 494)
        Me.cmdDataSetToXLS.Name = "cmdDataSetToXLS"
        Me.cmdDataSetToXLS.Size = New System.Drawing.Size(99, 30)
        Me.cmdDataSetToXLS.TabIndex = 20
        Me.cmdDataSetToXLS.Text = "DataSet To xls"
        Me.cmdDataSetToXLS.UseVisualStyleBackColor = True
        Me.cmdDataSetToXLS.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(652, 463)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(102, 13)
        Me.Label2.TabIndex = 23
        Me.Label2.Text = "Archivos importados"
        '
        'cbDALTERIA
        '
        Me.cbDALTERIA.AutoSize = True
        Me.cbDALTERIA.Location = New System.Drawing.Point(655, 479)
        Me.cbDALTERIA.Name = "cbDALTERIA"
        Me.cbDALTERIA.Size = New System.Drawing.Size(73, 17)
        Me.cbDALTERIA.TabIndex = 24
        Me.cbDALTERIA.Text = "DALTERIA"
        Me.cbDALTERIA.UseVisualStyleBackColor = True
        '
        'cbSIPE
        '
        Me.cbSIPE.AutoSize = True
        Me.cbSIPE.Location = New System.Drawing.Point(655, 494)
        Me.cbSIPE.Name = "cbSIPE"
        Me.cbSIPE.Size = New System.Drawing.Size(50, 17)
        Me.cbSIPE.TabIndex = 25
        Me.cbSIPE.Text = "SIPE"
        Me.cbSIPE.UseVisualStyleBackColor = True
        '
        'cmdDataTableToCSV
        '
        Me.cmdDataTableToCSV.Location = New System.Drawing.Point(330, 463)
        Me.cmdDataTableToCSV.Name = "cmdDataTableToCSV"
        Me.cmdDataTableToCSV.Size = New System.Drawing.Size(126, 30)
        Me.cmdDataTableToCSV.TabIndex = 26
        Me.cmdDataTableToCSV.Text = "Generar Comparación"
        Me.cmdDataTableToCSV.UseVisualStyleBackColor = True
        '
        'BackgroundWorker1
        '
        '
        'cancelAsyncButton
        '
        Me.cancelAsyncButton.Location = New System.Drawing.Point(761, 338)
        Me.cancelAsyncButton.Name = "cancelAsyncButton"
        Me.cancelAsyncButton.Size = New System.Drawing.Size(110, 34)
        Me.cancelAsyncButton.TabIndex = 28
        Me.cancelAsyncButton.Text = "Cancelar"
        Me.cancelAsyncButton.UseVisualStyleBackColor = True
        '
        'BackgroundWorker2
        '
        '
        'ProgressBar2
        '
        Me.ProgressBar2.Location = New System.Drawing.Point(330, 407)
        Me.ProgressBar2.Name = "ProgressBar2"
        Me.ProgressBar2.Size = New System.Drawing.Size(304, 23)
        Me.ProgressBar2.TabIndex = 29
        '
        'cancelAsyncButton2
        '
        Me.cancelAsyncButton2.Location = New System.Drawing.Point(762, 407)
        Me.cancelAsyncButton2.Name = "cancelAsyncButton2"
        Me.cancelAsyncButton2.Size = New System.Drawing.Size(110, 34)
        Me.cancelAsyncButton2.TabIndex = 30
        Me.cancelAsyncButton2.Text = "Cancelar "
        Me.cancelAsyncButton2.UseVisualStyleBackColor = True
        '
        'lblMessage2
        '
        Me.lblMessage2.AutoSize = True
        Me.lblMessage2.Location = New System.Drawing.Point(330, 433)
        Me.lblMessage2.Name = "lblMessage2"
        Me.lblMessage2.Size = New System.Drawing.Size(10, 13)
        Me.lblMessage2.TabIndex = 31
        Me.lblMessage2.Text = "."
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(330, 389)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(530, 13)
        Me.Label3.TabIndex = 32
        Me.Label3.Text = "Verifique que el archivo de dalteria este en formato fijo de 1, 5, 5, 7, 15, 14, 1" & _
            "4, 1, 2, 2, 2, 7, 7, 2, 1, 1, 3, 15, 1"
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(884, 538)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblMessage2)
        Me.Controls.Add(Me.cancelAsyncButton2)
        Me.Controls.Add(Me.ProgressBar2)
        Me.Controls.Add(Me.cancelAsyncButton)
        Me.Controls.Add(Me.cmdDataTableToCSV)
        Me.Controls.Add(Me.cbSIPE)
        Me.Controls.Add(Me.cbDALTERIA)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cmdDataSetToXLS)
        Me.Controls.Add(Me.cmdEportarGridExcel)
        Me.Controls.Add(Me.txtSelectedFile)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmdGuardarConfiguracion)
        Me.Controls.Add(Me.cmdImportarDalteria)
        Me.Controls.Add(Me.lblMessage)
        Me.Controls.Add(Me.cmdBuscarPath)
        Me.Controls.Add(Me.cmdImportarSIPE)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.txtPath)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form2"
        Me.Text = "Comparador de planillas"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TempDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents txtPath As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents cmdImportarSIPE As System.Windows.Forms.Button
    Friend WithEvents cmdBuscarPath As System.Windows.Forms.Button
    Friend WithEvents lblMessage As System.Windows.Forms.Label
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents cmdImportarDalteria As System.Windows.Forms.Button
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents TempDataSet As SipeDalteria.tempDataSet
    Friend WithEvents DALTERIATableAdapter As SipeDalteria.tempDataSetTableAdapters.DALTERIATableAdapter
    Friend WithEvents cmdGuardarConfiguracion As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents txtSelectedFile As System.Windows.Forms.TextBox
    Friend WithEvents cmdEportarGridExcel As System.Windows.Forms.Button
    Friend WithEvents cmdDataSetToXLS As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cbDALTERIA As System.Windows.Forms.CheckBox
    Friend WithEvents cbSIPE As System.Windows.Forms.CheckBox
    Friend WithEvents cmdDataTableToCSV As System.Windows.Forms.Button
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents cancelAsyncButton As System.Windows.Forms.Button
    Friend WithEvents BackgroundWorker2 As System.ComponentModel.BackgroundWorker
    Friend WithEvents ProgressBar2 As System.Windows.Forms.ProgressBar
    Friend WithEvents cancelAsyncButton2 As System.Windows.Forms.Button
    Friend WithEvents lblMessage2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label

End Class
