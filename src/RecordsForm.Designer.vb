Imports System.ComponentModel
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RecordsForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RecordsForm))
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TabControl1 = New DevComponents.DotNetBar.TabControl()
        Me.TabControlPanel4 = New DevComponents.DotNetBar.TabControlPanel()
        Me.Record_NumberTextBox1 = New System.Windows.Forms.TextBox()
        Me.First_NameTextBox1 = New System.Windows.Forms.TextBox()
        Me.Last_NameTextBox1 = New System.Windows.Forms.TextBox()
        Me.Date_of_BirthTextBox1 = New System.Windows.Forms.TextBox()
        Me.Home_PhoneTextBox1 = New System.Windows.Forms.TextBox()
        Me.E_Mail_AddressTextBox1 = New System.Windows.Forms.TextBox()
        Me.ReflectionLabel5 = New DevComponents.DotNetBar.Controls.ReflectionLabel()
        Me.MonthCalendarAdv1 = New DevComponents.Editors.DateTimeAdv.MonthCalendarAdv()
        Me.CompanyBox = New System.Windows.Forms.TextBox()
        Me.LastNameBox = New System.Windows.Forms.TextBox()
        Me.FirstNameBox = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.ReflectionLabel6 = New DevComponents.DotNetBar.Controls.ReflectionLabel()
        Me.TabItem4 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel3 = New DevComponents.DotNetBar.TabControlPanel()
        Me.ReflectionLabel4 = New DevComponents.DotNetBar.Controls.ReflectionLabel()
        Me.ReflectionLabel3 = New DevComponents.DotNetBar.Controls.ReflectionLabel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.hid_textbox = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TabItem3 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel2 = New DevComponents.DotNetBar.TabControlPanel()
        Me.ReflectionLabel1 = New DevComponents.DotNetBar.Controls.ReflectionLabel()
        Me.Record_NumberTextBox = New System.Windows.Forms.TextBox()
        Me.First_NameTextBox = New System.Windows.Forms.TextBox()
        Me.Last_NameTextBox = New System.Windows.Forms.TextBox()
        Me.TitleTextBox = New System.Windows.Forms.TextBox()
        Me.Date_of_BirthTextBox = New System.Windows.Forms.TextBox()
        Me.Home_PhoneTextBox = New System.Windows.Forms.TextBox()
        Me.Cell_PhoneTextBox = New System.Windows.Forms.TextBox()
        Me.Fax_PhoneTextBox = New System.Windows.Forms.TextBox()
        Me.AddressTextBox = New System.Windows.Forms.TextBox()
        Me.StreetTextBox = New System.Windows.Forms.TextBox()
        Me.CityTextBox = New System.Windows.Forms.TextBox()
        Me.StateTextBox = New System.Windows.Forms.TextBox()
        Me.Postal_CodeTextBox = New System.Windows.Forms.TextBox()
        Me.E_Mail_AddressTextBox = New System.Windows.Forms.TextBox()
        Me.ReflectionLabel2 = New DevComponents.DotNetBar.Controls.ReflectionLabel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBoxX2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TabItem2 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel1 = New DevComponents.DotNetBar.TabControlPanel()
        Me.DataGridViewX1 = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.RecordNumberDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FirstNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LastNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TitleDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateOfBirthDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabItem1 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.Famdb09DataSet = New h.Famdb09DataSet()
        Me.Sheet1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Sheet1TableAdapter = New h.Famdb09DataSetTableAdapters.Sheet1TableAdapter()
        Me.TableAdapterManager = New h.Famdb09DataSetTableAdapters.TableAdapterManager()
        Me.Sheet1BindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.Sheet1BindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.PhoneDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StateProvinceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RecordNumberDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FirstNameDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LastNameDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TitleDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateOfBirthDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HomePhoneDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CellPhoneDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FaxPhoneDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AddressDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StreetDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CityDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PostalCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EMailAddressDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripProgressBar1 = New System.Windows.Forms.ToolStripProgressBar()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.DataGridViewPrintControl = New Teroid.DataGridViewPrintControl.DataGridViewPrintControl()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.MainMenuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DataGridViewExportControl = New Teroid.DataGridViewExportControl.DataGridViewExportControl()
        Me.ExportDatabaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportToCSVToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportToHTMLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportToXMLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator20 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabControl1.SuspendLayout()
        Me.TabControlPanel4.SuspendLayout()
        Me.TabControlPanel3.SuspendLayout()
        Me.TabControlPanel2.SuspendLayout()
        Me.TabControlPanel1.SuspendLayout()
        CType(Me.DataGridViewX1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Famdb09DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sheet1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sheet1BindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Sheet1BindingNavigator.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.CanReorderTabs = True
        Me.TabControl1.Controls.Add(Me.TabControlPanel4)
        Me.TabControl1.Controls.Add(Me.TabControlPanel3)
        Me.TabControl1.Controls.Add(Me.TabControlPanel2)
        Me.TabControl1.Controls.Add(Me.TabControlPanel1)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TabControl1.Location = New System.Drawing.Point(0, 54)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabFont = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.TabControl1.SelectedTabIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(600, 246)
        Me.TabControl1.Style = DevComponents.DotNetBar.eTabStripStyle.Metro
        Me.TabControl1.TabAlignment = DevComponents.DotNetBar.eTabStripAlignment.Left
        Me.TabControl1.TabIndex = 2
        Me.TabControl1.Tabs.Add(Me.TabItem1)
        Me.TabControl1.Tabs.Add(Me.TabItem2)
        Me.TabControl1.Tabs.Add(Me.TabItem3)
        Me.TabControl1.Tabs.Add(Me.TabItem4)
        Me.TabControl1.Text = "TabControl1"
        '
        'TabControlPanel4
        '
        Me.TabControlPanel4.Controls.Add(Me.Record_NumberTextBox1)
        Me.TabControlPanel4.Controls.Add(Me.First_NameTextBox1)
        Me.TabControlPanel4.Controls.Add(Me.Last_NameTextBox1)
        Me.TabControlPanel4.Controls.Add(Me.Date_of_BirthTextBox1)
        Me.TabControlPanel4.Controls.Add(Me.Home_PhoneTextBox1)
        Me.TabControlPanel4.Controls.Add(Me.E_Mail_AddressTextBox1)
        Me.TabControlPanel4.Controls.Add(Me.ReflectionLabel5)
        Me.TabControlPanel4.Controls.Add(Me.MonthCalendarAdv1)
        Me.TabControlPanel4.Controls.Add(Me.CompanyBox)
        Me.TabControlPanel4.Controls.Add(Me.LastNameBox)
        Me.TabControlPanel4.Controls.Add(Me.FirstNameBox)
        Me.TabControlPanel4.Controls.Add(Me.Button3)
        Me.TabControlPanel4.Controls.Add(Me.ReflectionLabel6)
        Me.TabControlPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel4.Location = New System.Drawing.Point(91, 2)
        Me.TabControlPanel4.Name = "TabControlPanel4"
        Me.TabControlPanel4.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel4.ShowFocusRectangle = True
        Me.TabControlPanel4.Size = New System.Drawing.Size(507, 242)
        Me.TabControlPanel4.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.TabControlPanel4.Style.BackColor1.Color = System.Drawing.Color.LightCyan
        Me.TabControlPanel4.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabControlPanel4.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel4.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.TabControlPanel4.Style.ForeColor.Color = System.Drawing.Color.FromArgb(CType(CType(61, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(52, Byte), Integer))
        Me.TabControlPanel4.TabIndex = 1
        Me.TabControlPanel4.TabItem = Me.TabItem4
        '
        'Record_NumberTextBox1
        '
        Me.Record_NumberTextBox1.BackColor = System.Drawing.Color.Cornsilk
        Me.Record_NumberTextBox1.ForeColor = System.Drawing.Color.DarkBlue
        Me.Record_NumberTextBox1.Location = New System.Drawing.Point(160, 58)
        Me.Record_NumberTextBox1.Name = "Record_NumberTextBox1"
        Me.Record_NumberTextBox1.Size = New System.Drawing.Size(320, 21)
        Me.Record_NumberTextBox1.TabIndex = 21
        '
        'First_NameTextBox1
        '
        Me.First_NameTextBox1.BackColor = System.Drawing.Color.Cornsilk
        Me.First_NameTextBox1.ForeColor = System.Drawing.Color.DarkBlue
        Me.First_NameTextBox1.Location = New System.Drawing.Point(160, 85)
        Me.First_NameTextBox1.Name = "First_NameTextBox1"
        Me.First_NameTextBox1.Size = New System.Drawing.Size(320, 21)
        Me.First_NameTextBox1.TabIndex = 23
        '
        'Last_NameTextBox1
        '
        Me.Last_NameTextBox1.BackColor = System.Drawing.Color.Cornsilk
        Me.Last_NameTextBox1.ForeColor = System.Drawing.Color.DarkBlue
        Me.Last_NameTextBox1.Location = New System.Drawing.Point(160, 112)
        Me.Last_NameTextBox1.Name = "Last_NameTextBox1"
        Me.Last_NameTextBox1.Size = New System.Drawing.Size(320, 21)
        Me.Last_NameTextBox1.TabIndex = 25
        '
        'Date_of_BirthTextBox1
        '
        Me.Date_of_BirthTextBox1.BackColor = System.Drawing.Color.Cornsilk
        Me.Date_of_BirthTextBox1.ForeColor = System.Drawing.Color.DarkBlue
        Me.Date_of_BirthTextBox1.Location = New System.Drawing.Point(160, 165)
        Me.Date_of_BirthTextBox1.Name = "Date_of_BirthTextBox1"
        Me.Date_of_BirthTextBox1.Size = New System.Drawing.Size(320, 21)
        Me.Date_of_BirthTextBox1.TabIndex = 29
        '
        'Home_PhoneTextBox1
        '
        Me.Home_PhoneTextBox1.BackColor = System.Drawing.Color.Cornsilk
        Me.Home_PhoneTextBox1.ForeColor = System.Drawing.Color.DarkBlue
        Me.Home_PhoneTextBox1.Location = New System.Drawing.Point(160, 138)
        Me.Home_PhoneTextBox1.Name = "Home_PhoneTextBox1"
        Me.Home_PhoneTextBox1.Size = New System.Drawing.Size(320, 21)
        Me.Home_PhoneTextBox1.TabIndex = 27
        '
        'E_Mail_AddressTextBox1
        '
        Me.E_Mail_AddressTextBox1.BackColor = System.Drawing.Color.Cornsilk
        Me.E_Mail_AddressTextBox1.ForeColor = System.Drawing.Color.DarkBlue
        Me.E_Mail_AddressTextBox1.Location = New System.Drawing.Point(160, 192)
        Me.E_Mail_AddressTextBox1.Name = "E_Mail_AddressTextBox1"
        Me.E_Mail_AddressTextBox1.Size = New System.Drawing.Size(320, 21)
        Me.E_Mail_AddressTextBox1.TabIndex = 31
        '
        'ReflectionLabel5
        '
        '
        '
        '
        Me.ReflectionLabel5.BackgroundStyle.Class = ""
        Me.ReflectionLabel5.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.ReflectionLabel5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.ReflectionLabel5.ForeColor = System.Drawing.Color.RoyalBlue
        Me.ReflectionLabel5.Location = New System.Drawing.Point(266, 1)
        Me.ReflectionLabel5.Name = "ReflectionLabel5"
        Me.ReflectionLabel5.Size = New System.Drawing.Size(241, 23)
        Me.ReflectionLabel5.TabIndex = 37
        '
        'MonthCalendarAdv1
        '
        '
        '
        '
        Me.MonthCalendarAdv1.BackgroundStyle.Class = "MonthCalendarAdv"
        Me.MonthCalendarAdv1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MonthCalendarAdv1.Location = New System.Drawing.Point(4, 27)
        Me.MonthCalendarAdv1.MonthCalendar.ColorSchemeVersion = DevComponents.DotNetBar.Controls.calColorScheme.VS2005
        Me.MonthCalendarAdv1.MonthCalendar.DisplayMonth = New Date(2009, 10, 1, 0, 0, 0, 0)
        Me.MonthCalendarAdv1.MonthCalendar.FirstDayOfWeek = System.DayOfWeek.Sunday
        Me.MonthCalendarAdv1.MonthCalendar.MonthBackground.BackColor = System.Drawing.Color.LightCyan
        Me.MonthCalendarAdv1.MonthCalendar.TodayButtonVisible = True
        Me.MonthCalendarAdv1.Name = "MonthCalendarAdv1"
        Me.MonthCalendarAdv1.TabIndex = 46
        Me.MonthCalendarAdv1.VisualStyle = DevComponents.DotNetBar.eMonthCalendarColorScheme.VS2003CoolBlue
        '
        'CompanyBox
        '
        Me.CompanyBox.BackColor = System.Drawing.Color.Cornsilk
        Me.CompanyBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.CompanyBox.Location = New System.Drawing.Point(160, 219)
        Me.CompanyBox.Name = "CompanyBox"
        Me.CompanyBox.Size = New System.Drawing.Size(320, 21)
        Me.CompanyBox.TabIndex = 33
        '
        'LastNameBox
        '
        Me.LastNameBox.BackColor = System.Drawing.Color.Cornsilk
        Me.LastNameBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.LastNameBox.Location = New System.Drawing.Point(160, 247)
        Me.LastNameBox.Name = "LastNameBox"
        Me.LastNameBox.Size = New System.Drawing.Size(320, 21)
        Me.LastNameBox.TabIndex = 32
        '
        'FirstNameBox
        '
        Me.FirstNameBox.BackColor = System.Drawing.Color.Cornsilk
        Me.FirstNameBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.FirstNameBox.Location = New System.Drawing.Point(160, 275)
        Me.FirstNameBox.Name = "FirstNameBox"
        Me.FirstNameBox.Size = New System.Drawing.Size(320, 21)
        Me.FirstNameBox.TabIndex = 34
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(4, 316)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 26
        Me.Button3.Text = "Submit"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'ReflectionLabel6
        '
        Me.ReflectionLabel6.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.ReflectionLabel6.BackgroundStyle.Class = ""
        Me.ReflectionLabel6.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.ReflectionLabel6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ReflectionLabel6.ForeColor = System.Drawing.Color.Navy
        Me.ReflectionLabel6.Location = New System.Drawing.Point(4, 249)
        Me.ReflectionLabel6.Name = "ReflectionLabel6"
        Me.ReflectionLabel6.Size = New System.Drawing.Size(124, 19)
        Me.ReflectionLabel6.TabIndex = 47
        Me.ReflectionLabel6.Text = "You can Enter Commet Head To Submit The Form"
        Me.ReflectionLabel6.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'TabItem4
        '
        Me.TabItem4.AttachedControl = Me.TabControlPanel4
        Me.TabItem4.Name = "TabItem4"
        Me.TabItem4.ResizeHandleRight = 1
        Me.TabItem4.Text = "Input Data"
        '
        'TabControlPanel3
        '
        Me.TabControlPanel3.Controls.Add(Me.ReflectionLabel4)
        Me.TabControlPanel3.Controls.Add(Me.ReflectionLabel3)
        Me.TabControlPanel3.Controls.Add(Me.Button2)
        Me.TabControlPanel3.Controls.Add(Me.TextBox4)
        Me.TabControlPanel3.Controls.Add(Me.TextBox3)
        Me.TabControlPanel3.Controls.Add(Me.Label7)
        Me.TabControlPanel3.Controls.Add(Me.Label6)
        Me.TabControlPanel3.Controls.Add(Me.hid_textbox)
        Me.TabControlPanel3.Controls.Add(Me.Button1)
        Me.TabControlPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel3.Location = New System.Drawing.Point(91, 2)
        Me.TabControlPanel3.Name = "TabControlPanel3"
        Me.TabControlPanel3.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel3.ShowFocusRectangle = True
        Me.TabControlPanel3.Size = New System.Drawing.Size(507, 242)
        Me.TabControlPanel3.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.TabControlPanel3.Style.BackColor1.Color = System.Drawing.Color.LightCyan
        Me.TabControlPanel3.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabControlPanel3.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel3.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.TabControlPanel3.Style.ForeColor.Color = System.Drawing.Color.FromArgb(CType(CType(61, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(52, Byte), Integer))
        Me.TabControlPanel3.TabIndex = 3
        Me.TabControlPanel3.TabItem = Me.TabItem3
        '
        'ReflectionLabel4
        '
        Me.ReflectionLabel4.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.ReflectionLabel4.BackgroundStyle.Class = ""
        Me.ReflectionLabel4.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.ReflectionLabel4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ReflectionLabel4.ForeColor = System.Drawing.Color.Navy
        Me.ReflectionLabel4.Location = New System.Drawing.Point(289, 88)
        Me.ReflectionLabel4.Name = "ReflectionLabel4"
        Me.ReflectionLabel4.Size = New System.Drawing.Size(197, 68)
        Me.ReflectionLabel4.TabIndex = 40
        Me.ReflectionLabel4.Text = "You can delete a record that you don't want any more by entering the primary key " & _
            "and click 'Delete' butoon"
        Me.ReflectionLabel4.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'ReflectionLabel3
        '
        Me.ReflectionLabel3.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.ReflectionLabel3.BackgroundStyle.Class = ""
        Me.ReflectionLabel3.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.ReflectionLabel3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ReflectionLabel3.ForeColor = System.Drawing.Color.Navy
        Me.ReflectionLabel3.Location = New System.Drawing.Point(100, 88)
        Me.ReflectionLabel3.Name = "ReflectionLabel3"
        Me.ReflectionLabel3.Size = New System.Drawing.Size(188, 65)
        Me.ReflectionLabel3.TabIndex = 39
        Me.ReflectionLabel3.Text = "You can view a specific record using its primary Key and click ""Search""  button"
        Me.ReflectionLabel3.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(392, 207)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 38
        Me.Button2.Text = "Delete"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(158, 155)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(304, 21)
        Me.TextBox4.TabIndex = 27
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(159, 182)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(303, 21)
        Me.TextBox3.TabIndex = 36
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label7.Location = New System.Drawing.Point(38, 186)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(112, 17)
        Me.Label7.TabIndex = 35
        Me.Label7.Text = "Last Name or  :"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label6.Location = New System.Drawing.Point(13, 147)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(135, 34)
        Me.Label6.TabIndex = 26
        Me.Label6.Text = "Record Number  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "or Home Phone :"
        '
        'hid_textbox
        '
        Me.hid_textbox.Location = New System.Drawing.Point(186, 48)
        Me.hid_textbox.Name = "hid_textbox"
        Me.hid_textbox.Size = New System.Drawing.Size(46, 21)
        Me.hid_textbox.TabIndex = 37
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(52, 207)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 25
        Me.Button1.Text = "Search"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TabItem3
        '
        Me.TabItem3.AttachedControl = Me.TabControlPanel3
        Me.TabItem3.Name = "TabItem3"
        Me.TabItem3.ResizeHandleRight = 1
        Me.TabItem3.Text = "Delete Data"
        '
        'TabControlPanel2
        '
        Me.TabControlPanel2.Controls.Add(Me.ReflectionLabel1)
        Me.TabControlPanel2.Controls.Add(Me.Record_NumberTextBox)
        Me.TabControlPanel2.Controls.Add(Me.First_NameTextBox)
        Me.TabControlPanel2.Controls.Add(Me.Last_NameTextBox)
        Me.TabControlPanel2.Controls.Add(Me.TitleTextBox)
        Me.TabControlPanel2.Controls.Add(Me.Date_of_BirthTextBox)
        Me.TabControlPanel2.Controls.Add(Me.Home_PhoneTextBox)
        Me.TabControlPanel2.Controls.Add(Me.Cell_PhoneTextBox)
        Me.TabControlPanel2.Controls.Add(Me.Fax_PhoneTextBox)
        Me.TabControlPanel2.Controls.Add(Me.AddressTextBox)
        Me.TabControlPanel2.Controls.Add(Me.StreetTextBox)
        Me.TabControlPanel2.Controls.Add(Me.CityTextBox)
        Me.TabControlPanel2.Controls.Add(Me.StateTextBox)
        Me.TabControlPanel2.Controls.Add(Me.Postal_CodeTextBox)
        Me.TabControlPanel2.Controls.Add(Me.E_Mail_AddressTextBox)
        Me.TabControlPanel2.Controls.Add(Me.ReflectionLabel2)
        Me.TabControlPanel2.Controls.Add(Me.Label2)
        Me.TabControlPanel2.Controls.Add(Me.Label1)
        Me.TabControlPanel2.Controls.Add(Me.TextBoxX2)
        Me.TabControlPanel2.Controls.Add(Me.TextBoxX1)
        Me.TabControlPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel2.Location = New System.Drawing.Point(91, 2)
        Me.TabControlPanel2.Name = "TabControlPanel2"
        Me.TabControlPanel2.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel2.ShowFocusRectangle = True
        Me.TabControlPanel2.Size = New System.Drawing.Size(507, 242)
        Me.TabControlPanel2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.TabControlPanel2.Style.BackColor1.Color = System.Drawing.Color.LightCyan
        Me.TabControlPanel2.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabControlPanel2.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel2.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.TabControlPanel2.Style.ForeColor.Color = System.Drawing.Color.FromArgb(CType(CType(61, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(52, Byte), Integer))
        Me.TabControlPanel2.TabIndex = 2
        Me.TabControlPanel2.TabItem = Me.TabItem2
        '
        'ReflectionLabel1
        '
        '
        '
        '
        Me.ReflectionLabel1.BackgroundStyle.Class = ""
        Me.ReflectionLabel1.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.ReflectionLabel1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.ReflectionLabel1.ForeColor = System.Drawing.Color.RoyalBlue
        Me.ReflectionLabel1.Location = New System.Drawing.Point(296, 8)
        Me.ReflectionLabel1.Name = "ReflectionLabel1"
        Me.ReflectionLabel1.Size = New System.Drawing.Size(209, 23)
        Me.ReflectionLabel1.TabIndex = 25
        '
        'Record_NumberTextBox
        '
        Me.Record_NumberTextBox.BackColor = System.Drawing.Color.Cornsilk
        Me.Record_NumberTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.Record_NumberTextBox.Location = New System.Drawing.Point(176, 33)
        Me.Record_NumberTextBox.Name = "Record_NumberTextBox"
        Me.Record_NumberTextBox.Size = New System.Drawing.Size(320, 21)
        Me.Record_NumberTextBox.TabIndex = 1
        '
        'First_NameTextBox
        '
        Me.First_NameTextBox.BackColor = System.Drawing.Color.Cornsilk
        Me.First_NameTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.First_NameTextBox.Location = New System.Drawing.Point(176, 60)
        Me.First_NameTextBox.Name = "First_NameTextBox"
        Me.First_NameTextBox.Size = New System.Drawing.Size(320, 21)
        Me.First_NameTextBox.TabIndex = 3
        '
        'Last_NameTextBox
        '
        Me.Last_NameTextBox.BackColor = System.Drawing.Color.Cornsilk
        Me.Last_NameTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.Last_NameTextBox.Location = New System.Drawing.Point(176, 87)
        Me.Last_NameTextBox.Name = "Last_NameTextBox"
        Me.Last_NameTextBox.Size = New System.Drawing.Size(320, 21)
        Me.Last_NameTextBox.TabIndex = 5
        '
        'TitleTextBox
        '
        Me.TitleTextBox.BackColor = System.Drawing.Color.Cornsilk
        Me.TitleTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.TitleTextBox.Location = New System.Drawing.Point(176, 114)
        Me.TitleTextBox.Name = "TitleTextBox"
        Me.TitleTextBox.Size = New System.Drawing.Size(320, 21)
        Me.TitleTextBox.TabIndex = 7
        '
        'Date_of_BirthTextBox
        '
        Me.Date_of_BirthTextBox.BackColor = System.Drawing.Color.Cornsilk
        Me.Date_of_BirthTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.Date_of_BirthTextBox.Location = New System.Drawing.Point(176, 141)
        Me.Date_of_BirthTextBox.Name = "Date_of_BirthTextBox"
        Me.Date_of_BirthTextBox.Size = New System.Drawing.Size(320, 21)
        Me.Date_of_BirthTextBox.TabIndex = 9
        '
        'Home_PhoneTextBox
        '
        Me.Home_PhoneTextBox.BackColor = System.Drawing.Color.Cornsilk
        Me.Home_PhoneTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.Home_PhoneTextBox.Location = New System.Drawing.Point(176, 168)
        Me.Home_PhoneTextBox.Name = "Home_PhoneTextBox"
        Me.Home_PhoneTextBox.Size = New System.Drawing.Size(320, 21)
        Me.Home_PhoneTextBox.TabIndex = 11
        '
        'Cell_PhoneTextBox
        '
        Me.Cell_PhoneTextBox.BackColor = System.Drawing.Color.Cornsilk
        Me.Cell_PhoneTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.Cell_PhoneTextBox.Location = New System.Drawing.Point(176, 195)
        Me.Cell_PhoneTextBox.Name = "Cell_PhoneTextBox"
        Me.Cell_PhoneTextBox.Size = New System.Drawing.Size(320, 21)
        Me.Cell_PhoneTextBox.TabIndex = 13
        '
        'Fax_PhoneTextBox
        '
        Me.Fax_PhoneTextBox.BackColor = System.Drawing.Color.Cornsilk
        Me.Fax_PhoneTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.Fax_PhoneTextBox.Location = New System.Drawing.Point(176, 222)
        Me.Fax_PhoneTextBox.Name = "Fax_PhoneTextBox"
        Me.Fax_PhoneTextBox.Size = New System.Drawing.Size(320, 21)
        Me.Fax_PhoneTextBox.TabIndex = 15
        '
        'AddressTextBox
        '
        Me.AddressTextBox.BackColor = System.Drawing.Color.Cornsilk
        Me.AddressTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.AddressTextBox.Location = New System.Drawing.Point(176, 249)
        Me.AddressTextBox.Name = "AddressTextBox"
        Me.AddressTextBox.Size = New System.Drawing.Size(320, 21)
        Me.AddressTextBox.TabIndex = 17
        '
        'StreetTextBox
        '
        Me.StreetTextBox.BackColor = System.Drawing.Color.Cornsilk
        Me.StreetTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.StreetTextBox.Location = New System.Drawing.Point(176, 276)
        Me.StreetTextBox.Name = "StreetTextBox"
        Me.StreetTextBox.Size = New System.Drawing.Size(320, 21)
        Me.StreetTextBox.TabIndex = 19
        '
        'CityTextBox
        '
        Me.CityTextBox.BackColor = System.Drawing.Color.Cornsilk
        Me.CityTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.CityTextBox.Location = New System.Drawing.Point(176, 303)
        Me.CityTextBox.Name = "CityTextBox"
        Me.CityTextBox.Size = New System.Drawing.Size(320, 21)
        Me.CityTextBox.TabIndex = 21
        '
        'StateTextBox
        '
        Me.StateTextBox.BackColor = System.Drawing.Color.Cornsilk
        Me.StateTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.StateTextBox.Location = New System.Drawing.Point(176, 330)
        Me.StateTextBox.Name = "StateTextBox"
        Me.StateTextBox.Size = New System.Drawing.Size(320, 21)
        Me.StateTextBox.TabIndex = 23
        '
        'Postal_CodeTextBox
        '
        Me.Postal_CodeTextBox.BackColor = System.Drawing.Color.Cornsilk
        Me.Postal_CodeTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.Postal_CodeTextBox.Location = New System.Drawing.Point(176, 357)
        Me.Postal_CodeTextBox.Name = "Postal_CodeTextBox"
        Me.Postal_CodeTextBox.Size = New System.Drawing.Size(320, 21)
        Me.Postal_CodeTextBox.TabIndex = 25
        '
        'E_Mail_AddressTextBox
        '
        Me.E_Mail_AddressTextBox.BackColor = System.Drawing.Color.Cornsilk
        Me.E_Mail_AddressTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.E_Mail_AddressTextBox.Location = New System.Drawing.Point(176, 384)
        Me.E_Mail_AddressTextBox.Name = "E_Mail_AddressTextBox"
        Me.E_Mail_AddressTextBox.Size = New System.Drawing.Size(320, 21)
        Me.E_Mail_AddressTextBox.TabIndex = 27
        '
        'ReflectionLabel2
        '
        Me.ReflectionLabel2.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.ReflectionLabel2.BackgroundStyle.Class = ""
        Me.ReflectionLabel2.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.ReflectionLabel2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ReflectionLabel2.ForeColor = System.Drawing.Color.Navy
        Me.ReflectionLabel2.Location = New System.Drawing.Point(2, 288)
        Me.ReflectionLabel2.Name = "ReflectionLabel2"
        Me.ReflectionLabel2.Size = New System.Drawing.Size(136, 59)
        Me.ReflectionLabel2.TabIndex = 24
        Me.ReflectionLabel2.Text = "The Fields Between This Dash Line are typically ##### To Ever Occur Use Right Cli" & _
            "ck To Make Edit Using This Option "
        Me.ReflectionLabel2.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.DarkBlue
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(3, 203)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(155, 63)
        Me.Label2.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.DarkBlue
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(160, 268)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(1, 169)
        Me.Label1.TabIndex = 0
        '
        'TextBoxX2
        '
        Me.TextBoxX2.DisabledBackColor = System.Drawing.Color.Cornsilk
        Me.TextBoxX2.ForeColor = System.Drawing.Color.DarkBlue
        Me.TextBoxX2.Location = New System.Drawing.Point(11, 44)
        Me.TextBoxX2.MaxLength = 15
        Me.TextBoxX2.Name = "TextBoxX2"
        Me.TextBoxX2.Size = New System.Drawing.Size(139, 21)
        Me.TextBoxX2.TabIndex = 0
        '
        'TextBoxX1
        '
        Me.TextBoxX1.BackColor = System.Drawing.Color.LightCyan
        Me.TextBoxX1.BorderColor = System.Drawing.Color.Transparent
        Me.TextBoxX1.DisabledBackColor = System.Drawing.Color.LightCyan
        Me.TextBoxX1.ForeColor = System.Drawing.Color.Black
        Me.TextBoxX1.Location = New System.Drawing.Point(7, 158)
        Me.TextBoxX1.Name = "TextBoxX1"
        Me.TextBoxX1.ReadOnly = True
        Me.TextBoxX1.Size = New System.Drawing.Size(146, 23)
        Me.TextBoxX1.TabIndex = 30
        Me.TextBoxX1.Text = "Click any row to edit"
        '
        'TabItem2
        '
        Me.TabItem2.AttachedControl = Me.TabControlPanel2
        Me.TabItem2.Name = "TabItem2"
        Me.TabItem2.ResizeHandleRight = 1
        Me.TabItem2.Text = "Card"
        '
        'TabControlPanel1
        '
        Me.TabControlPanel1.Controls.Add(Me.DataGridViewX1)
        Me.TabControlPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel1.Location = New System.Drawing.Point(91, 2)
        Me.TabControlPanel1.Name = "TabControlPanel1"
        Me.TabControlPanel1.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel1.ShowFocusRectangle = True
        Me.TabControlPanel1.Size = New System.Drawing.Size(507, 242)
        Me.TabControlPanel1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.TabControlPanel1.Style.BackColor1.Color = System.Drawing.Color.LightCyan
        Me.TabControlPanel1.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabControlPanel1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel1.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.TabControlPanel1.Style.ForeColor.Color = System.Drawing.Color.FromArgb(CType(CType(61, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(52, Byte), Integer))
        Me.TabControlPanel1.TabIndex = 1
        Me.TabControlPanel1.TabItem = Me.TabItem1
        '
        'DataGridViewX1
        '
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle20.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle20.ForeColor = System.Drawing.Color.NavajoWhite
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.Color.DarkGray
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.Color.NavajoWhite
        Me.DataGridViewX1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle20
        Me.DataGridViewX1.AutoGenerateColumns = False
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.Azure
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.SteelBlue
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.Color.DarkGray
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.Color.NavajoWhite
        Me.DataGridViewX1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridViewX1.ColumnHeadersHeight = 30
        Me.DataGridViewX1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.RecordNumberDataGridViewTextBoxColumn, Me.FirstNameDataGridViewTextBoxColumn, Me.LastNameDataGridViewTextBoxColumn, Me.TitleDataGridViewTextBoxColumn, Me.DateOfBirthDataGridViewTextBoxColumn, Me.HomePhoneDataGridViewTextBoxColumn, Me.CellPhoneDataGridViewTextBoxColumn, Me.FaxPhoneDataGridViewTextBoxColumn, Me.AddressDataGridViewTextBoxColumn, Me.StreetDataGridViewTextBoxColumn, Me.CityDataGridViewTextBoxColumn, Me.StateDataGridViewTextBoxColumn, Me.PostalCodeDataGridViewTextBoxColumn, Me.EMailAddressDataGridViewTextBoxColumn})
        Me.DataGridViewX1.DataSource = Me.Sheet1BindingSource
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle15.ForeColor = System.Drawing.Color.NavajoWhite
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.Color.DarkGray
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.Color.NavajoWhite
        Me.DataGridViewX1.DefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridViewX1.GridColor = System.Drawing.Color.RoyalBlue
        Me.DataGridViewX1.Location = New System.Drawing.Point(2, 26)
        Me.DataGridViewX1.Name = "DataGridViewX1"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle16.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle16.ForeColor = System.Drawing.Color.NavajoWhite
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.Color.DarkGray
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.Color.NavajoWhite
        Me.DataGridViewX1.RowHeadersDefaultCellStyle = DataGridViewCellStyle16
        Me.DataGridViewX1.RowTemplate.DefaultCellStyle.ForeColor = System.Drawing.Color.RoyalBlue
        Me.DataGridViewX1.Size = New System.Drawing.Size(527, 291)
        Me.DataGridViewX1.TabIndex = 0
        '
        'RecordNumberDataGridViewTextBoxColumn
        '
        Me.RecordNumberDataGridViewTextBoxColumn.DataPropertyName = "Record_Number"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle17.Format = "F0"
        DataGridViewCellStyle17.NullValue = Nothing
        Me.RecordNumberDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle17
        Me.RecordNumberDataGridViewTextBoxColumn.HeaderText = "Record Number"
        Me.RecordNumberDataGridViewTextBoxColumn.Name = "RecordNumberDataGridViewTextBoxColumn"
        Me.RecordNumberDataGridViewTextBoxColumn.ReadOnly = True
        '
        'FirstNameDataGridViewTextBoxColumn
        '
        Me.FirstNameDataGridViewTextBoxColumn.DataPropertyName = "First_Name"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.FirstNameDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle18
        Me.FirstNameDataGridViewTextBoxColumn.HeaderText = "First Name"
        Me.FirstNameDataGridViewTextBoxColumn.Name = "FirstNameDataGridViewTextBoxColumn"
        Me.FirstNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'LastNameDataGridViewTextBoxColumn
        '
        Me.LastNameDataGridViewTextBoxColumn.DataPropertyName = "Last_Name"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.LastNameDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle19
        Me.LastNameDataGridViewTextBoxColumn.HeaderText = "Last Name"
        Me.LastNameDataGridViewTextBoxColumn.Name = "LastNameDataGridViewTextBoxColumn"
        Me.LastNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TitleDataGridViewTextBoxColumn
        '
        Me.TitleDataGridViewTextBoxColumn.DataPropertyName = "Title"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.TitleDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle6
        Me.TitleDataGridViewTextBoxColumn.HeaderText = "Company"
        Me.TitleDataGridViewTextBoxColumn.Name = "TitleDataGridViewTextBoxColumn"
        '
        'DateOfBirthDataGridViewTextBoxColumn
        '
        Me.DateOfBirthDataGridViewTextBoxColumn.DataPropertyName = "Date_of_Birth"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DateOfBirthDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle7
        Me.DateOfBirthDataGridViewTextBoxColumn.HeaderText = "Date of Birth"
        Me.DateOfBirthDataGridViewTextBoxColumn.Name = "DateOfBirthDataGridViewTextBoxColumn"
        Me.DateOfBirthDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TabItem1
        '
        Me.TabItem1.AttachedControl = Me.TabControlPanel1
        Me.TabItem1.Name = "TabItem1"
        Me.TabItem1.ResizeHandleRight = 1
        Me.TabItem1.Text = "Family Data"
        '
        'Famdb09DataSet
        '
        Me.Famdb09DataSet.DataSetName = "Famdb09DataSet"
        Me.Famdb09DataSet.EnforceConstraints = False
        Me.Famdb09DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Sheet1BindingSource
        '
        Me.Sheet1BindingSource.DataMember = "Sheet1"
        Me.Sheet1BindingSource.DataSource = Me.Famdb09DataSet
        '
        'Sheet1TableAdapter
        '
        Me.Sheet1TableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Sheet1TableAdapter = Me.Sheet1TableAdapter
        Me.TableAdapterManager.UpdateOrder = h.Famdb09DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Sheet1BindingNavigator
        '
        Me.Sheet1BindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.Sheet1BindingNavigator.BindingSource = Me.Sheet1BindingSource
        Me.Sheet1BindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Sheet1BindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.Sheet1BindingNavigator.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.Sheet1BindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.Sheet1BindingNavigatorSaveItem})
        Me.Sheet1BindingNavigator.Location = New System.Drawing.Point(0, 25)
        Me.Sheet1BindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Sheet1BindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Sheet1BindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Sheet1BindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Sheet1BindingNavigator.Name = "Sheet1BindingNavigator"
        Me.Sheet1BindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Sheet1BindingNavigator.Size = New System.Drawing.Size(600, 29)
        Me.Sheet1BindingNavigator.TabIndex = 0
        Me.Sheet1BindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = Global.h.My.Resources.Resources.add_small
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(29, 26)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(44, 26)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = Global.h.My.Resources.Resources.cross_small
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(29, 26)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(29, 26)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(29, 26)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 29)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 27)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 29)
        Me.BindingNavigatorSeparator1.Visible = False
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(29, 26)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(29, 26)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 29)
        '
        'Sheet1BindingNavigatorSaveItem
        '
        Me.Sheet1BindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Sheet1BindingNavigatorSaveItem.Image = Global.h.My.Resources.Resources.yes_small
        Me.Sheet1BindingNavigatorSaveItem.Name = "Sheet1BindingNavigatorSaveItem"
        Me.Sheet1BindingNavigatorSaveItem.Size = New System.Drawing.Size(29, 20)
        Me.Sheet1BindingNavigatorSaveItem.Text = "Save Data"
        '
        'PhoneDataGridViewTextBoxColumn
        '
        Me.PhoneDataGridViewTextBoxColumn.DataPropertyName = "Postal_Code"
        Me.PhoneDataGridViewTextBoxColumn.HeaderText = "Postal_Code"
        Me.PhoneDataGridViewTextBoxColumn.Name = "PhoneDataGridViewTextBoxColumn"
        '
        'StateProvinceDataGridViewTextBoxColumn
        '
        Me.StateProvinceDataGridViewTextBoxColumn.DataPropertyName = "State_Province"
        Me.StateProvinceDataGridViewTextBoxColumn.HeaderText = "State_Province"
        Me.StateProvinceDataGridViewTextBoxColumn.Name = "StateProvinceDataGridViewTextBoxColumn"
        '
        'RecordNumberDataGridViewTextBoxColumn1
        '
        Me.RecordNumberDataGridViewTextBoxColumn1.DataPropertyName = "Record_Number"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.Format = "F0"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.RecordNumberDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle8
        Me.RecordNumberDataGridViewTextBoxColumn1.HeaderText = "Record_Number"
        Me.RecordNumberDataGridViewTextBoxColumn1.Name = "RecordNumberDataGridViewTextBoxColumn1"
        '
        'FirstNameDataGridViewTextBoxColumn1
        '
        Me.FirstNameDataGridViewTextBoxColumn1.DataPropertyName = "First_Name"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.FirstNameDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle9
        Me.FirstNameDataGridViewTextBoxColumn1.HeaderText = "First_Name"
        Me.FirstNameDataGridViewTextBoxColumn1.Name = "FirstNameDataGridViewTextBoxColumn1"
        '
        'LastNameDataGridViewTextBoxColumn1
        '
        Me.LastNameDataGridViewTextBoxColumn1.DataPropertyName = "Last_Name"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.LastNameDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle10
        Me.LastNameDataGridViewTextBoxColumn1.HeaderText = "Last_Name"
        Me.LastNameDataGridViewTextBoxColumn1.Name = "LastNameDataGridViewTextBoxColumn1"
        '
        'TitleDataGridViewTextBoxColumn1
        '
        Me.TitleDataGridViewTextBoxColumn1.DataPropertyName = "Title"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.TitleDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle11
        Me.TitleDataGridViewTextBoxColumn1.HeaderText = "Title"
        Me.TitleDataGridViewTextBoxColumn1.Name = "TitleDataGridViewTextBoxColumn1"
        '
        'DateOfBirthDataGridViewTextBoxColumn1
        '
        Me.DateOfBirthDataGridViewTextBoxColumn1.DataPropertyName = "Date_of_Birth"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DateOfBirthDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle12
        Me.DateOfBirthDataGridViewTextBoxColumn1.HeaderText = "Date_of_Birth"
        Me.DateOfBirthDataGridViewTextBoxColumn1.Name = "DateOfBirthDataGridViewTextBoxColumn1"
        '
        'HomePhoneDataGridViewTextBoxColumn
        '
        Me.HomePhoneDataGridViewTextBoxColumn.DataPropertyName = "Home_Phone"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.HomePhoneDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle13
        Me.HomePhoneDataGridViewTextBoxColumn.HeaderText = "Home_Phone"
        Me.HomePhoneDataGridViewTextBoxColumn.Name = "HomePhoneDataGridViewTextBoxColumn"
        '
        'CellPhoneDataGridViewTextBoxColumn
        '
        Me.CellPhoneDataGridViewTextBoxColumn.DataPropertyName = "Cell_Phone"
        Me.CellPhoneDataGridViewTextBoxColumn.HeaderText = "Cell_Phone"
        Me.CellPhoneDataGridViewTextBoxColumn.Name = "CellPhoneDataGridViewTextBoxColumn"
        '
        'FaxPhoneDataGridViewTextBoxColumn
        '
        Me.FaxPhoneDataGridViewTextBoxColumn.DataPropertyName = "Fax_Phone"
        Me.FaxPhoneDataGridViewTextBoxColumn.HeaderText = "Fax_Phone"
        Me.FaxPhoneDataGridViewTextBoxColumn.Name = "FaxPhoneDataGridViewTextBoxColumn"
        '
        'AddressDataGridViewTextBoxColumn
        '
        Me.AddressDataGridViewTextBoxColumn.DataPropertyName = "Address"
        Me.AddressDataGridViewTextBoxColumn.HeaderText = "Address"
        Me.AddressDataGridViewTextBoxColumn.Name = "AddressDataGridViewTextBoxColumn"
        '
        'StreetDataGridViewTextBoxColumn
        '
        Me.StreetDataGridViewTextBoxColumn.DataPropertyName = "Street"
        Me.StreetDataGridViewTextBoxColumn.HeaderText = "Street"
        Me.StreetDataGridViewTextBoxColumn.Name = "StreetDataGridViewTextBoxColumn"
        '
        'CityDataGridViewTextBoxColumn
        '
        Me.CityDataGridViewTextBoxColumn.DataPropertyName = "City"
        Me.CityDataGridViewTextBoxColumn.HeaderText = "City"
        Me.CityDataGridViewTextBoxColumn.Name = "CityDataGridViewTextBoxColumn"
        '
        'StateDataGridViewTextBoxColumn
        '
        Me.StateDataGridViewTextBoxColumn.DataPropertyName = "State"
        Me.StateDataGridViewTextBoxColumn.HeaderText = "State"
        Me.StateDataGridViewTextBoxColumn.Name = "StateDataGridViewTextBoxColumn"
        '
        'PostalCodeDataGridViewTextBoxColumn
        '
        Me.PostalCodeDataGridViewTextBoxColumn.DataPropertyName = "Postal_Code"
        Me.PostalCodeDataGridViewTextBoxColumn.HeaderText = "Postal_Code"
        Me.PostalCodeDataGridViewTextBoxColumn.Name = "PostalCodeDataGridViewTextBoxColumn"
        '
        'EMailAddressDataGridViewTextBoxColumn
        '
        Me.EMailAddressDataGridViewTextBoxColumn.DataPropertyName = "E_Mail_Address"
        Me.EMailAddressDataGridViewTextBoxColumn.HeaderText = "E_Mail_Address"
        Me.EMailAddressDataGridViewTextBoxColumn.Name = "EMailAddressDataGridViewTextBoxColumn"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 20)
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 20)
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 20)
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = Global.h.My.Resources.Resources.ClearFormatHS
        Me.ToolStripButton1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Cornsilk
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 17)
        Me.ToolStripButton1.Text = "Clear All"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 20)
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = Global.h.My.Resources.Resources.Preview
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Silver
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 17)
        Me.ToolStripButton2.Text = "Export to MS Excel"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 20)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(0, 20)
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(100, 23)
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 20)
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.Image = Global.h.My.Resources.Resources.sort_ascending
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(23, 17)
        Me.ToolStripButton3.Text = "Delete Selected Records"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 20)
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(23, 17)
        Me.ToolStripButton4.Text = "Find Name"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 20)
        '
        'ToolStripProgressBar1
        '
        Me.ToolStripProgressBar1.Name = "ToolStripProgressBar1"
        Me.ToolStripProgressBar1.Size = New System.Drawing.Size(200, 16)
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(6, 20)
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(6, 20)
        '
        'DataGridViewPrintControl
        '
        Me.DataGridViewPrintControl.Location = New System.Drawing.Point(0, 1)
        Me.DataGridViewPrintControl.Name = "DataGridViewPrintControl"
        Me.DataGridViewPrintControl.Size = New System.Drawing.Size(533, 280)
        Me.DataGridViewPrintControl.TabIndex = 2
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MainMenuToolStripMenuItem, Me.ToolStripSeparator1, Me.ToolStripButton1, Me.ToolStripSeparator2, Me.ToolStripButton2, Me.ToolStripSeparator3, Me.ToolStripButton4, Me.ToolStripSeparator4, Me.ToolStripButton5})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(600, 24)
        Me.MenuStrip1.TabIndex = 3
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'MainMenuToolStripMenuItem
        '
        Me.MainMenuToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripMenuItem2, Me.ToolStripMenuItem3, Me.ToolStripMenuItem9})
        Me.MainMenuToolStripMenuItem.Name = "MainMenuToolStripMenuItem"
        Me.MainMenuToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.I), System.Windows.Forms.Keys)
        Me.MainMenuToolStripMenuItem.Size = New System.Drawing.Size(67, 20)
        Me.MainMenuToolStripMenuItem.Text = "Options"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem4, Me.ToolStripMenuItem5, Me.ToolStripMenuItem6})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem1.Text = "Print"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem2.Text = "Print Page Setup"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem3.Text = "Preview Print"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(174, 22)
        Me.ToolStripMenuItem4.Text = "Print Form"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(174, 22)
        Me.ToolStripMenuItem5.Text = "Print Page Setup"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(174, 22)
        Me.ToolStripMenuItem6.Text = "Preview Form"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(180, 22)
        Me.ToolStripMenuItem7.Text = "DatagridView"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(180, 22)
        Me.ToolStripMenuItem8.Text = "In Form"
        '
        'DataGridViewExportControl
        '
        Me.DataGridViewExportControl.Location = New System.Drawing.Point(52, 3)
        Me.DataGridViewExportControl.Name = "DataGridViewExportControl"
        Me.DataGridViewExportControl.Size = New System.Drawing.Size(173, 29)
        Me.DataGridViewExportControl.TabIndex = 0
        '
        'ExportDatabaseToolStripMenuItem
        '
        Me.ExportDatabaseToolStripMenuItem.Name = "ExportDatabaseToolStripMenuItem"
        Me.ExportDatabaseToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.ExportDatabaseToolStripMenuItem.Text = "In Database"
        '
        'ExportToCSVToolStripMenuItem
        '
        Me.ExportToCSVToolStripMenuItem.Name = "ExportToCSVToolStripMenuItem"
        Me.ExportToCSVToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.ExportToCSVToolStripMenuItem.Text = "In CSV "
        '
        'ExportToHTMLToolStripMenuItem
        '
        Me.ExportToHTMLToolStripMenuItem.Name = "ExportToHTMLToolStripMenuItem"
        Me.ExportToHTMLToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.ExportToHTMLToolStripMenuItem.Text = "In HTML"
        '
        'ExportToXMLToolStripMenuItem
        '
        Me.ExportToXMLToolStripMenuItem.Name = "ExportToXMLToolStripMenuItem"
        Me.ExportToXMLToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.ExportToXMLToolStripMenuItem.Text = "In XML"
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.Image = Global.h.My.Resources.Resources.close_16
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(23, 17)
        Me.ToolStripButton5.Text = "Exit Application"
        '
        'ToolStripSeparator20
        '
        Me.ToolStripSeparator20.Name = "ToolStripSeparator20"
        Me.ToolStripSeparator20.Size = New System.Drawing.Size(6, 20)
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem9.Text = "Back To MainForm"
        '
        'RecordsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(600, 300)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Sheet1BindingNavigator)
        Me.Controls.Add(Me.MenuStrip1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "RecordsForm"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.TabControl1.ResumeLayout(False)
        Me.TabControlPanel4.ResumeLayout(False)
        Me.TabControlPanel4.PerformLayout()
        Me.TabControlPanel3.ResumeLayout(False)
        Me.TabControlPanel3.PerformLayout()
        Me.TabControlPanel2.ResumeLayout(False)
        Me.TabControlPanel2.PerformLayout()
        Me.TabControlPanel1.ResumeLayout(False)
        CType(Me.DataGridViewX1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Famdb09DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Sheet1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Sheet1BindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Sheet1BindingNavigator.ResumeLayout(False)
        Me.Sheet1BindingNavigator.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TabControl1 As DevComponents.DotNetBar.TabControl
    Friend WithEvents TabControlPanel1 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabItem1 As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel2 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabItem2 As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel3 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabItem3 As DevComponents.DotNetBar.TabItem
    Friend WithEvents Famdb09DataSet As h.Famdb09DataSet
    Friend WithEvents Sheet1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Sheet1TableAdapter As h.Famdb09DataSetTableAdapters.Sheet1TableAdapter
    Friend WithEvents TableAdapterManager As h.Famdb09DataSetTableAdapters.TableAdapterManager
    Friend WithEvents Sheet1BindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents Sheet1BindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents PhoneDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StateProvinceDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ReflectionLabel2 As DevComponents.DotNetBar.Controls.ReflectionLabel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxX2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripProgressBar1 As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DataGridViewPrintControl As Teroid.DataGridViewPrintControl.DataGridViewPrintControl
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents MainMenuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DataGridViewExportControl As Teroid.DataGridViewExportControl.DataGridViewExportControl
    Friend WithEvents ExportDatabaseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportToCSVToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportToHTMLToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportToXMLToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator20 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReflectionLabel1 As DevComponents.DotNetBar.Controls.ReflectionLabel
    Friend WithEvents Record_NumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents First_NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Last_NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TitleTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Date_of_BirthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Home_PhoneTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Cell_PhoneTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Fax_PhoneTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AddressTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StreetTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CityTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Postal_CodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents E_Mail_AddressTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewX1 As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents RecordNumberDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FirstNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LastNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TitleDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateOfBirthDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TabControlPanel4 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabItem4 As DevComponents.DotNetBar.TabItem
    Friend WithEvents ReflectionLabel4 As DevComponents.DotNetBar.Controls.ReflectionLabel
    Friend WithEvents ReflectionLabel3 As DevComponents.DotNetBar.Controls.ReflectionLabel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents hid_textbox As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ExitToWindowsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RecordNumberDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FirstNameDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LastNameDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TitleDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateOfBirthDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HomePhoneDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CellPhoneDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FaxPhoneDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AddressDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StreetDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CityDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PostalCodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EMailAddressDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Record_NumberTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents First_NameTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Last_NameTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Date_of_BirthTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Home_PhoneTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents E_Mail_AddressTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ReflectionLabel5 As DevComponents.DotNetBar.Controls.ReflectionLabel
    Friend WithEvents MonthCalendarAdv1 As DevComponents.Editors.DateTimeAdv.MonthCalendarAdv
    Friend WithEvents CompanyBox As System.Windows.Forms.TextBox
    Friend WithEvents LastNameBox As System.Windows.Forms.TextBox
    Friend WithEvents FirstNameBox As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents ReflectionLabel6 As DevComponents.DotNetBar.Controls.ReflectionLabel

End Class
