<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FuelLogForm
    Inherits DevComponents.DotNetBar.Office2007Form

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
        Me.components = New System.ComponentModel.Container()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.TabControl1 = New DevComponents.DotNetBar.TabControl()
        Me.TabControlPanel1 = New DevComponents.DotNetBar.TabControlPanel()
        Me.TabItem1 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.SMiles1DataSet = New SmilesDataSet()
        Me.Sheet1_TableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Sheet1_TableTableAdapter = New SheetTableAdapter()
        Me.TableAdapterManager = New AdapterManager()
        Me.Sheet1_TableBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.Sheet1_TableBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.TabControlPanel2 = New DevComponents.DotNetBar.TabControlPanel()
        Me.TabItem2 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel3 = New DevComponents.DotNetBar.TabControlPanel()
        Me.TabItem3 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.MonthCalendarAdv1 = New DevComponents.Editors.DateTimeAdv.MonthCalendarAdv()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripProgressBar1 = New System.Windows.Forms.ToolStripProgressBar()
        Me.TabControlPanel4 = New DevComponents.DotNetBar.TabControlPanel()
        Me.TabItem4 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.DataGridViewPrintControl1 = New Teroid.DataGridViewPrintControl.DataGridViewPrintControl()
        Me.ReflectionLabel1 = New DevComponents.DotNetBar.Controls.ReflectionLabel()
        Me.ReflectionLabel4 = New DevComponents.DotNetBar.Controls.ReflectionLabel()
        Me.ReflectionLabel3 = New DevComponents.DotNetBar.Controls.ReflectionLabel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.hid_textbox = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.DataGridViewExportControl1 = New Teroid.DataGridViewExportControl.DataGridViewExportControl()
        Me.ExportDatabaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportToCSVToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportToHtmlToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportToXMLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Record_NumberTextBox = New System.Windows.Forms.TextBox()
        Me.DatesTextBox = New System.Windows.Forms.TextBox()
        Me.CarTextBox = New System.Windows.Forms.TextBox()
        Me.KM_StartTextBox = New System.Windows.Forms.TextBox()
        Me.KM_StopTextBox = New System.Windows.Forms.TextBox()
        Me.KM_TotalTextBox = New System.Windows.Forms.TextBox()
        Me.Liters_FillupTextBox = New System.Windows.Forms.TextBox()
        Me.L_P_100KMTextBox = New System.Windows.Forms.TextBox()
        Me.ExitToWindowsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DataGridViewX1 = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.RecordNumberDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DatesDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CarDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KMStartDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KMStopDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KMTotalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LitersFillupDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LP100KMDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Record_NumberLabel = New System.Windows.Forms.Label()
        Me.DatesLabel = New System.Windows.Forms.Label()
        Me.CarLabel = New System.Windows.Forms.Label()
        Me.KM_StartLabel = New System.Windows.Forms.Label()
        Me.KM_StopLabel = New System.Windows.Forms.Label()
        Me.KM_TotalLabel = New System.Windows.Forms.Label()
        Me.Liters_FillupLabel = New System.Windows.Forms.Label()
        Me.L_P_100KMLabel = New System.Windows.Forms.Label()
        Me.TabControl1.SuspendLayout()
        Me.TabControlPanel1.SuspendLayout()
        Me.TabControlPanel2.SuspendLayout()
        Me.Sheet1_TableBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabControlPanel1)
        Me.TabControl1.Controls.Add(Me.TabControlPanel2)
        Me.TabControl1.Controls.Add(Me.TabControlPanel4)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        '
        'TabControlPanel1
        '
        Me.TabControlPanel1.Controls.Add(Me.DataGridViewX1)
        Me.TabControlPanel1.Controls.Add(Me.Sheet1_TableBindingNavigator)
        Me.TabControlPanel1.Text = "Records"
        '
        'Sheet1_TableBindingSource
        '
        Me.Sheet1_TableBindingSource.DataMember = "Sheet1_Table"
        Me.Sheet1_TableBindingSource.DataSource = Me.SMiles1DataSet
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.Sheet1_TableTableAdapter = Me.Sheet1_TableTableAdapter
        '
        'Sheet1_TableBindingNavigator
        '
        Me.Sheet1_TableBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.Sheet1_TableBindingNavigator.BindingSource = Me.Sheet1_TableBindingSource
        Me.Sheet1_TableBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Sheet1_TableBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.Sheet1_TableBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.Sheet1_TableBindingNavigatorSaveItem, Me.ToolStripButton4})
        Me.Sheet1_TableBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Sheet1_TableBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Sheet1_TableBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Sheet1_TableBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Sheet1_TableBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.Text = "Add"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.Text = "First"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.Text = "Previous"
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.Text = "Next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.Text = "Last"
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 25)
        '
        'Sheet1_TableBindingNavigatorSaveItem
        '
        Me.Sheet1_TableBindingNavigatorSaveItem.Text = "Save"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.Text = "Export"
        '
        'DataGridViewX1
        '
        Me.DataGridViewX1.AllowUserToAddRows = False
        Me.DataGridViewX1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.RecordNumberDataGridViewTextBoxColumn, Me.DatesDataGridViewTextBoxColumn, Me.CarDataGridViewTextBoxColumn, Me.KMStartDataGridViewTextBoxColumn, Me.KMStopDataGridViewTextBoxColumn, Me.KMTotalDataGridViewTextBoxColumn, Me.LitersFillupDataGridViewTextBoxColumn, Me.LP100KMDataGridViewTextBoxColumn})
        Me.DataGridViewX1.DataSource = Me.Sheet1_TableBindingSource
        Me.DataGridViewX1.Dock = System.Windows.Forms.DockStyle.Fill
        '
        'RecordNumberDataGridViewTextBoxColumn
        '
        Me.RecordNumberDataGridViewTextBoxColumn.DataPropertyName = "Record_Number"
        Me.RecordNumberDataGridViewTextBoxColumn.HeaderText = "No."
        '
        'DatesDataGridViewTextBoxColumn
        '
        Me.DatesDataGridViewTextBoxColumn.DataPropertyName = "Dates"
        Me.DatesDataGridViewTextBoxColumn.HeaderText = "Date"
        '
        'CarDataGridViewTextBoxColumn
        '
        Me.CarDataGridViewTextBoxColumn.DataPropertyName = "Car"
        Me.CarDataGridViewTextBoxColumn.HeaderText = "Car"
        '
        'KMStartDataGridViewTextBoxColumn
        '
        Me.KMStartDataGridViewTextBoxColumn.DataPropertyName = "KM_Start"
        Me.KMStartDataGridViewTextBoxColumn.HeaderText = "KM start"
        '
        'KMStopDataGridViewTextBoxColumn
        '
        Me.KMStopDataGridViewTextBoxColumn.DataPropertyName = "KM_Stop"
        Me.KMStopDataGridViewTextBoxColumn.HeaderText = "KM stop"
        '
        'KMTotalDataGridViewTextBoxColumn
        '
        Me.KMTotalDataGridViewTextBoxColumn.DataPropertyName = "KM_Total"
        Me.KMTotalDataGridViewTextBoxColumn.HeaderText = "KM total"
        '
        'LitersFillupDataGridViewTextBoxColumn
        '
        Me.LitersFillupDataGridViewTextBoxColumn.DataPropertyName = "Liters_Fillup"
        Me.LitersFillupDataGridViewTextBoxColumn.HeaderText = "Liters"
        '
        'LP100KMDataGridViewTextBoxColumn
        '
        Me.LP100KMDataGridViewTextBoxColumn.DataPropertyName = "L_P_100KM"
        Me.LP100KMDataGridViewTextBoxColumn.HeaderText = "L/100 km"
        '
        'TabControlPanel2
        '
        Me.TabControlPanel2.Controls.Add(Me.Record_NumberLabel)
        Me.TabControlPanel2.Controls.Add(Me.DatesLabel)
        Me.TabControlPanel2.Controls.Add(Me.CarLabel)
        Me.TabControlPanel2.Controls.Add(Me.KM_StartLabel)
        Me.TabControlPanel2.Controls.Add(Me.KM_StopLabel)
        Me.TabControlPanel2.Controls.Add(Me.KM_TotalLabel)
        Me.TabControlPanel2.Controls.Add(Me.Liters_FillupLabel)
        Me.TabControlPanel2.Controls.Add(Me.L_P_100KMLabel)
        Me.TabControlPanel2.Controls.Add(Me.Record_NumberTextBox)
        Me.TabControlPanel2.Controls.Add(Me.DatesTextBox)
        Me.TabControlPanel2.Controls.Add(Me.CarTextBox)
        Me.TabControlPanel2.Controls.Add(Me.KM_StartTextBox)
        Me.TabControlPanel2.Controls.Add(Me.KM_StopTextBox)
        Me.TabControlPanel2.Controls.Add(Me.KM_TotalTextBox)
        Me.TabControlPanel2.Controls.Add(Me.Liters_FillupTextBox)
        Me.TabControlPanel2.Controls.Add(Me.L_P_100KMTextBox)
        Me.TabControlPanel2.Controls.Add(Me.Button2)
        Me.TabControlPanel2.Text = "New record"
        '
        'Record_NumberLabel
        '
        Me.Record_NumberLabel.AutoSize = True
        Me.Record_NumberLabel.Location = New System.Drawing.Point(12, 18)
        Me.Record_NumberLabel.Text = "Record number:"
        '
        'Record_NumberTextBox
        '
        Me.Record_NumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Sheet1_TableBindingSource, "Record_Number", True))
        Me.Record_NumberTextBox.Location = New System.Drawing.Point(120, 15)
        Me.Record_NumberTextBox.Size = New System.Drawing.Size(200, 20)
        '
        'DatesLabel
        '
        Me.DatesLabel.AutoSize = True
        Me.DatesLabel.Location = New System.Drawing.Point(12, 46)
        Me.DatesLabel.Text = "Date:"
        '
        'DatesTextBox
        '
        Me.DatesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Sheet1_TableBindingSource, "Dates", True))
        Me.DatesTextBox.Location = New System.Drawing.Point(120, 43)
        Me.DatesTextBox.Size = New System.Drawing.Size(200, 20)
        '
        'CarLabel
        '
        Me.CarLabel.AutoSize = True
        Me.CarLabel.Location = New System.Drawing.Point(12, 74)
        Me.CarLabel.Text = "Car:"
        '
        'CarTextBox
        '
        Me.CarTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Sheet1_TableBindingSource, "Car", True))
        Me.CarTextBox.Location = New System.Drawing.Point(120, 71)
        Me.CarTextBox.Size = New System.Drawing.Size(200, 20)
        '
        'KM_StartLabel
        '
        Me.KM_StartLabel.AutoSize = True
        Me.KM_StartLabel.Location = New System.Drawing.Point(12, 102)
        Me.KM_StartLabel.Text = "KM start:"
        '
        'KM_StartTextBox
        '
        Me.KM_StartTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Sheet1_TableBindingSource, "KM_Start", True))
        Me.KM_StartTextBox.Location = New System.Drawing.Point(120, 99)
        Me.KM_StartTextBox.Size = New System.Drawing.Size(200, 20)
        '
        'KM_StopLabel
        '
        Me.KM_StopLabel.AutoSize = True
        Me.KM_StopLabel.Location = New System.Drawing.Point(12, 130)
        Me.KM_StopLabel.Text = "KM stop:"
        '
        'KM_StopTextBox
        '
        Me.KM_StopTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Sheet1_TableBindingSource, "KM_Stop", True))
        Me.KM_StopTextBox.Location = New System.Drawing.Point(120, 127)
        Me.KM_StopTextBox.Size = New System.Drawing.Size(200, 20)
        '
        'KM_TotalLabel
        '
        Me.KM_TotalLabel.AutoSize = True
        Me.KM_TotalLabel.Location = New System.Drawing.Point(12, 158)
        Me.KM_TotalLabel.Text = "KM total:"
        '
        'KM_TotalTextBox
        '
        Me.KM_TotalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Sheet1_TableBindingSource, "KM_Total", True))
        Me.KM_TotalTextBox.Location = New System.Drawing.Point(120, 155)
        Me.KM_TotalTextBox.Size = New System.Drawing.Size(200, 20)
        '
        'Liters_FillupLabel
        '
        Me.Liters_FillupLabel.AutoSize = True
        Me.Liters_FillupLabel.Location = New System.Drawing.Point(12, 186)
        Me.Liters_FillupLabel.Text = "Liters:"
        '
        'Liters_FillupTextBox
        '
        Me.Liters_FillupTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Sheet1_TableBindingSource, "Liters_Fillup", True))
        Me.Liters_FillupTextBox.Location = New System.Drawing.Point(120, 183)
        Me.Liters_FillupTextBox.Size = New System.Drawing.Size(200, 20)
        '
        'L_P_100KMLabel
        '
        Me.L_P_100KMLabel.AutoSize = True
        Me.L_P_100KMLabel.Location = New System.Drawing.Point(12, 214)
        Me.L_P_100KMLabel.Text = "L/100 km:"
        '
        'L_P_100KMTextBox
        '
        Me.L_P_100KMTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Sheet1_TableBindingSource, "L_P_100KM", True))
        Me.L_P_100KMTextBox.Location = New System.Drawing.Point(120, 211)
        Me.L_P_100KMTextBox.Size = New System.Drawing.Size(200, 20)
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(120, 239)
        Me.Button2.Text = "Add"
        '
        'TabControlPanel4
        '
        Me.TabControlPanel4.Controls.Add(Me.DataGridViewPrintControl1)
        Me.TabControlPanel4.Text = "Print"
        '
        'DataGridViewPrintControl1
        '
        Me.DataGridViewPrintControl1.DataGridView = Me.DataGridViewX1
        Me.DataGridViewPrintControl1.Dock = System.Windows.Forms.DockStyle.Fill
        '
        'FuelLogForm
        '
        Me.ClientSize = New System.Drawing.Size(880, 480)
        Me.Controls.Add(Me.TabControl1)
        Me.Text = "FuelLog"
        Me.TabControl1.ResumeLayout(False)
        Me.TabControlPanel1.ResumeLayout(False)
        Me.TabControlPanel1.PerformLayout()
        Me.TabControlPanel2.ResumeLayout(False)
        Me.TabControlPanel2.PerformLayout()
        Me.Sheet1_TableBindingNavigator.ResumeLayout(False)
        Me.Sheet1_TableBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents TabControl1 As DevComponents.DotNetBar.TabControl
    Friend WithEvents TabControlPanel1 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabItem1 As DevComponents.DotNetBar.TabItem
    Friend WithEvents SMiles1DataSet As SmilesDataSet
    Friend WithEvents Sheet1_TableBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Sheet1_TableTableAdapter As SheetTableAdapter
    Friend WithEvents TableAdapterManager As AdapterManager
    Friend WithEvents Sheet1_TableBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Sheet1_TableBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents TabControlPanel2 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabItem2 As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel3 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabItem3 As DevComponents.DotNetBar.TabItem
    Friend WithEvents MonthCalendarAdv1 As DevComponents.Editors.DateTimeAdv.MonthCalendarAdv
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripProgressBar1 As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents TabControlPanel4 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabItem4 As DevComponents.DotNetBar.TabItem
    Friend WithEvents DataGridViewPrintControl1 As Teroid.DataGridViewPrintControl.DataGridViewPrintControl
    Friend WithEvents ReflectionLabel1 As DevComponents.DotNetBar.Controls.ReflectionLabel
    Friend WithEvents ReflectionLabel4 As DevComponents.DotNetBar.Controls.ReflectionLabel
    Friend WithEvents ReflectionLabel3 As DevComponents.DotNetBar.Controls.ReflectionLabel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents hid_textbox As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DataGridViewExportControl1 As Teroid.DataGridViewExportControl.DataGridViewExportControl
    Friend WithEvents ExportDatabaseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportToCSVToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportToHtmlToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportToXMLToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Record_NumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DatesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CarTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KM_StartTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KM_StopTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KM_TotalTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Liters_FillupTextBox As System.Windows.Forms.TextBox
    Friend WithEvents L_P_100KMTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ExitToWindowsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DataGridViewX1 As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents RecordNumberDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DatesDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CarDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KMStartDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KMStopDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KMTotalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LitersFillupDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LP100KMDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Record_NumberLabel As System.Windows.Forms.Label
    Friend WithEvents DatesLabel As System.Windows.Forms.Label
    Friend WithEvents CarLabel As System.Windows.Forms.Label
    Friend WithEvents KM_StartLabel As System.Windows.Forms.Label
    Friend WithEvents KM_StopLabel As System.Windows.Forms.Label
    Friend WithEvents KM_TotalLabel As System.Windows.Forms.Label
    Friend WithEvents Liters_FillupLabel As System.Windows.Forms.Label
    Friend WithEvents L_P_100KMLabel As System.Windows.Forms.Label
End Class
