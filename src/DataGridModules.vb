''' <summary>
''' Builds and feeds the WinForms data grids of the main and alarm windows. For each grid, a
''' DataTable of string columns is placed in a DataSet, bound, given a table style with fixed column
''' widths, and paired with a separate header grid whose fixed caption rows use the same widths. The
''' Initialize routines must run before the Load and Add routines, because those append to the
''' tables held in Variables and rebind the DataSets the Initialize routines create. LoadGrid and
''' LoadSEGrid read the current readings from Variables.Shore and Variables.Science, turn them into
''' right-aligned fixed-width text and hand them to the Add routines. Each Add routine appends one
''' row, rebinds the grid and, when its auto-bottom check box is set, scrolls to the newest row
''' through the marsDataGridCurrentRow property defined at the end of the file;
''' AddAlarmLineToDataGrid turns a load object into an event row, and ClearDataGrid empties the
''' shore and science tables.
''' </summary>
Module DataGridModules

    ''' <summary>
    ''' Builds DataGrid1 (shore) and DataGrid2 (science) on the main form, after first building
    ''' their header grids. For each grid the DataSet is bound before the table style is added: a
    ''' DataGridTableStyle added to a bound grid with a MappingName that matches the bound table
    ''' generates one column style per table column, and that is what makes GridColumnStyles(0) to
    ''' (3) exist when the widths are set. TableStyles(0) refers to the style added here only while
    ''' it is the grid's first style, so later styles would not receive these settings.
    ''' </summary>
    Public Sub InitializeGrid()

        ' === INITIALIZE SHORE DATAGRID ===

        DisplayShoreHeaderDummyDatagrid()
        ' The header grids are separate controls with their own tables; they share no data with
        ' the grids built below, and only equal column widths keep their captions lined up over
        ' the data columns.
        DisplayScienceHeaderDummyDatagrid()

        ' Create the table that will be bound to our DataGrid
        Variables.TableShoreData = New DataTable("ShoreDataTableToBind")

        ' Create each column for the table
        '
        Dim MyTimeColumnShore As System.Data.DataColumn = New DataColumn("Date")
        ' Every column is typed String, so rows hold text that is already formatted and the grid
        ' shows it unchanged; all numeric formatting and padding happens in LoadGrid and
        ' LoadSEGrid before a row is added.
        MyTimeColumnShore.DataType = System.Type.GetType("System.String")
        Variables.TableShoreData.Columns.Add(MyTimeColumnShore)

        Dim MyVoltageColumnShore As System.Data.DataColumn = New DataColumn("Voltage")
        MyVoltageColumnShore.DataType = System.Type.GetType("System.String")
        Variables.TableShoreData.Columns.Add(MyVoltageColumnShore)

        Dim MyCurrentColumnShore As System.Data.DataColumn = New DataColumn("Current")
        MyCurrentColumnShore.DataType = System.Type.GetType("System.String")
        Variables.TableShoreData.Columns.Add(MyCurrentColumnShore)

        Dim MyPowerColumnShore As System.Data.DataColumn = New DataColumn("Power")
        MyPowerColumnShore.DataType = System.Type.GetType("System.String")
        Variables.TableShoreData.Columns.Add(MyPowerColumnShore)

        ' Create the DataSet that will be bound to our datagrid
        ' and add our table to it
        Variables.DatasetForShoreData = New DataSet()

        ' The table name ShoreDataTableToBind is the data member used by SetDataBinding here, in
        ' AddShoreStationLineToDataGrid and in ClearDataGrid, so all of these must use the same
        ' name.
        Variables.DatasetForShoreData.Tables.Add(Variables.TableShoreData)

        ' Now bind the DataSet to the DataGrid
        ' and let it displays the table that
        ' we added to the dataset

        PMACSmain.DefInstance.DataGrid1.SetDataBinding(Variables.DatasetForShoreData, "ShoreDataTableToBind")

        Dim tablestyleSTATION As New DataGridTableStyle

        ' DataTable.ToString returns the table name, so the style maps to ShoreDataTableToBind; a
        ' MappingName that did not match the bound table would leave the style unused and its
        ' GridColumnStyles empty, and the width lines below would fail.
        tablestyleSTATION.MappingName = Variables.DatasetForShoreData.Tables(0).ToString

        PMACSmain.DefInstance.DataGrid1.TableStyles.Add(tablestyleSTATION)

        PMACSmain.DefInstance.DataGrid1.TableStyles(0).RowHeadersVisible = False
        ' Column styles follow the order in which the columns were added: Date, Voltage, Current,
        ' Power. These widths (220, 90, 90, 90) are repeated in DisplayShoreHeaderDummyDatagrid;
        ' changing one set without the other moves the captions off their columns.
        PMACSmain.DefInstance.DataGrid1.TableStyles(0).GridColumnStyles(0).Width = 220
        PMACSmain.DefInstance.DataGrid1.TableStyles(0).GridColumnStyles(1).Width = 90
        PMACSmain.DefInstance.DataGrid1.TableStyles(0).GridColumnStyles(2).Width = 90
        PMACSmain.DefInstance.DataGrid1.TableStyles(0).GridColumnStyles(3).Width = 90


        ' === INITIALIZE SCIENCE DATAGRID ===

        ' Create the table that will be bound to our DataGrid
        Variables.TableScienceData = New DataTable("ScienceDataTableToBind")

        ' Create each column for the table
        '
        Dim MyTimeColumnScience As System.Data.DataColumn = New DataColumn("Date")
        ' The science table has Date, Time, Voltage and Current in that order, with no power
        ' column; LoadGrid fills Time with the microsecond text it is given.
        MyTimeColumnScience.DataType = System.Type.GetType("System.String")
        Variables.TableScienceData.Columns.Add(MyTimeColumnScience)

        Dim MyMicroTimeColumnScience As System.Data.DataColumn = New DataColumn("Time")
        MyMicroTimeColumnScience.DataType = System.Type.GetType("System.String")
        Variables.TableScienceData.Columns.Add(MyMicroTimeColumnScience)

        Dim MyVoltageColumnScience As System.Data.DataColumn = New DataColumn("Voltage")
        MyVoltageColumnScience.DataType = System.Type.GetType("System.String")
        Variables.TableScienceData.Columns.Add(MyVoltageColumnScience)

        Dim MyCurrentColumnScience As System.Data.DataColumn = New DataColumn("Current")
        MyCurrentColumnScience.DataType = System.Type.GetType("System.String")
        Variables.TableScienceData.Columns.Add(MyCurrentColumnScience)

        ' Create the DataSet that will be bound to our datagrid
        ' and add our table to it
        Variables.DatasetForScienceData = New DataSet()
        Variables.DatasetForScienceData.Tables.Add(Variables.TableScienceData)

        ' Now bind the DataSet to the DataGrid
        ' and let it displays the table that
        ' we added to the dataset

        PMACSmain.DefInstance.DataGrid2.SetDataBinding(Variables.DatasetForScienceData, "ScienceDataTableToBind")

        Dim tablestyleNODE As New DataGridTableStyle

        ' The mapping resolves to ScienceDataTableToBind, the same member name DataGrid2 was just
        ' bound with, so column styles are generated for its four columns.
        tablestyleNODE.MappingName = Variables.DatasetForScienceData.Tables(0).ToString

        PMACSmain.DefInstance.DataGrid2.TableStyles.Add(tablestyleNODE)

        PMACSmain.DefInstance.DataGrid2.TableStyles(0).RowHeadersVisible = False

        ' The widths 200, 100, 90 and 90 must stay equal to those set on
        ' DataGridDumHeaderFirstLine2 so the Date & Time and Microsecond captions sit over the
        ' right columns.
        PMACSmain.DefInstance.DataGrid2.TableStyles(0).GridColumnStyles(0).Width = 200
        PMACSmain.DefInstance.DataGrid2.TableStyles(0).GridColumnStyles(1).Width = 100
        PMACSmain.DefInstance.DataGrid2.TableStyles(0).GridColumnStyles(2).Width = 90
        PMACSmain.DefInstance.DataGrid2.TableStyles(0).GridColumnStyles(3).Width = 90

        ' === SET "CHECKED" DURING STARTUP
        ' THIS MUST BE COMMENTED OUT FOR FPGRID Project1
        PMACSmain.DefInstance.CheckBoxAutoBottom.Checked = True
        ' Checking both boxes at startup turns on scrolling to the newest row in
        ' AddShoreStationLineToDataGrid and AddScienceNodeLineToDataGrid; the user can clear them
        ' afterwards to keep the view still.
        PMACSmain.DefInstance.CheckBoxAutoBottom1.Checked = True
    End Sub
    ''' <summary>
    ''' Builds the header strip shown above DataGrid1: a four-column string table holding two fixed
    ''' caption rows (quantity names, then units), bound to DataGridDumHeaderFirstLine and styled
    ''' with DataGrid1's widths and header-like colors. Each call replaces the table and DataSet
    ''' held in Variables with new ones.
    ''' </summary>
    Public Sub DisplayShoreHeaderDummyDatagrid()

        ' === SHORE STATION HEADER ===

        ' Create the table that will be bound to our DataGrid
        Variables.TableShoreDataDum = New DataTable("ShoreDataTableToBindDum")

        ' Create each column for the table
        '
        Dim MyTimeColumnShoreDum As System.Data.DataColumn = New DataColumn("Date")
        MyTimeColumnShoreDum.DataType = System.Type.GetType("System.String")
        Variables.TableShoreDataDum.Columns.Add(MyTimeColumnShoreDum)

        Dim MyVoltageColumnShoreDum As System.Data.DataColumn = New DataColumn("Voltage")
        MyVoltageColumnShoreDum.DataType = System.Type.GetType("System.String")
        Variables.TableShoreDataDum.Columns.Add(MyVoltageColumnShoreDum)

        Dim MyCurrentColumnShoreDum As System.Data.DataColumn = New DataColumn("Current")
        MyCurrentColumnShoreDum.DataType = System.Type.GetType("System.String")
        Variables.TableShoreDataDum.Columns.Add(MyCurrentColumnShoreDum)

        Dim MyPowerColumnShoreDum As System.Data.DataColumn = New DataColumn("Power")
        MyPowerColumnShoreDum.DataType = System.Type.GetType("System.String")
        Variables.TableShoreDataDum.Columns.Add(MyPowerColumnShoreDum)

        ' Create the DataSet that will be bound to our datagrid
        ' and add our table to it
        Variables.DatasetForShoreDataDum = New DataSet()

        Variables.DatasetForShoreDataDum.Tables.Add(Variables.TableShoreDataDum)

        ' Now bind the DataSet to the DataGrid
        ' and let it displays the table that
        ' we added to the dataset

        PMACSmain.DefInstance.DataGridDumHeaderFirstLine.SetDataBinding(Variables.DatasetForShoreDataDum, "ShoreDataTableToBindDum")

        ' Rows are created only after the table is bound; because the grid follows the table
        ' through its binding, adding them shows them without another SetDataBinding call. The
        ' leading spaces in each caption position the text within its column, since the grid draws
        ' cell text from the left.
        Dim rowShoreDum As DataRow = Variables.TableShoreDataDum.NewRow()

        rowShoreDum.Item(0) = "        Date & Time"
        rowShoreDum.Item(1) = "  Voltage"
        rowShoreDum.Item(2) = "  Current"
        rowShoreDum.Item(3) = "   Power"

        ' NewRow only creates a detached row with the table's columns; it becomes part of the
        ' table and visible in the grid once Rows.Add runs.
        Variables.TableShoreDataDum.Rows.Add(rowShoreDum)

        rowShoreDum = Variables.TableShoreDataDum.NewRow()
        rowShoreDum.Item(0) = "         (UTC)"
        rowShoreDum.Item(1) = "  (volts)"
        rowShoreDum.Item(2) = "  (amps)"
        rowShoreDum.Item(3) = "  (Watts)"

        Variables.TableShoreDataDum.Rows.Add(rowShoreDum)


        Dim tablestyleSTATIONHeader As New DataGridTableStyle

        ' As with the data grid, the style is added after binding so that GridColumnStyles is
        ' generated for the four header columns before the widths below are set.
        tablestyleSTATIONHeader.MappingName = Variables.DatasetForShoreDataDum.Tables(0).ToString


        PMACSmain.DefInstance.DataGridDumHeaderFirstLine.TableStyles.Add(tablestyleSTATIONHeader)

        PMACSmain.DefInstance.DataGridDumHeaderFirstLine.TableStyles(0).RowHeadersVisible = False

        ' Same widths as DataGrid1 (220, 90, 90, 90) so each caption sits above its data column.
        PMACSmain.DefInstance.DataGridDumHeaderFirstLine.TableStyles(0).GridColumnStyles(0).Width = 220
        PMACSmain.DefInstance.DataGridDumHeaderFirstLine.TableStyles(0).GridColumnStyles(1).Width = 90
        PMACSmain.DefInstance.DataGridDumHeaderFirstLine.TableStyles(0).GridColumnStyles(2).Width = 90
        PMACSmain.DefInstance.DataGridDumHeaderFirstLine.TableStyles(0).GridColumnStyles(3).Width = 90

        ' Background and alternating background both use the scroll-bar system color, so the two
        ' caption rows read as one header band rather than as alternating data rows; solid grid
        ' lines in the text color separate the captions.
        PMACSmain.DefInstance.DataGridDumHeaderFirstLine.TableStyles(0).BackColor() = System.Drawing.SystemColors.ScrollBar
        PMACSmain.DefInstance.DataGridDumHeaderFirstLine.TableStyles(0).AlternatingBackColor() = System.Drawing.SystemColors.ScrollBar
        PMACSmain.DefInstance.DataGridDumHeaderFirstLine.TableStyles(0).ForeColor() = System.Drawing.SystemColors.WindowText
        PMACSmain.DefInstance.DataGridDumHeaderFirstLine.TableStyles(0).GridLineStyle() = DataGridLineStyle.Solid
        PMACSmain.DefInstance.DataGridDumHeaderFirstLine.TableStyles(0).GridLineColor() = System.Drawing.SystemColors.WindowText

        '===========
    End Sub

    ''' <summary>
    ''' Builds the header strip above DataGrid2 the same way: four string columns matching the
    ''' science table, two caption rows, DataGrid2's widths and the same header colors. The table
    ''' name is spelled with a lower-case s here and in the SetDataBinding call below, and both must
    ''' stay identical for the binding to find the table.
    ''' </summary>
    Public Sub DisplayScienceHeaderDummyDatagrid()

        ' === SCIENCE NODE HEADER ===

        ' Create the table that will be bound to our DataGrid
        Variables.TableScienceDataDum = New DataTable("scienceDataTableToBindDum")

        ' Create each column for the table
        '
        Dim MyTimeColumnScienceDum As System.Data.DataColumn = New DataColumn("Date")
        MyTimeColumnScienceDum.DataType = System.Type.GetType("System.String")
        Variables.TableScienceDataDum.Columns.Add(MyTimeColumnScienceDum)

        Dim MyMicroTimeColumnScienceDum As System.Data.DataColumn = New DataColumn("Time")
        MyMicroTimeColumnScienceDum.DataType = System.Type.GetType("System.String")
        Variables.TableScienceDataDum.Columns.Add(MyMicroTimeColumnScienceDum)

        Dim MyVoltageColumnScienceDum As System.Data.DataColumn = New DataColumn("Voltage")
        MyVoltageColumnScienceDum.DataType = System.Type.GetType("System.String")
        Variables.TableScienceDataDum.Columns.Add(MyVoltageColumnScienceDum)

        Dim MyCurrentColumnScienceDum As System.Data.DataColumn = New DataColumn("Current")
        MyCurrentColumnScienceDum.DataType = System.Type.GetType("System.String")
        Variables.TableScienceDataDum.Columns.Add(MyCurrentColumnScienceDum)

        ' Create the DataSet that will be bound to our datagrid
        ' and add our table to it
        Variables.DatasetForScienceDataDum = New DataSet()
        Variables.DatasetForScienceDataDum.Tables.Add(Variables.TableScienceDataDum)

        ' Now bind the DataSet to the DataGrid
        ' and let it displays the table that
        ' we added to the dataset

        PMACSmain.DefInstance.DataGridDumHeaderFirstLine2.SetDataBinding(Variables.DatasetForScienceDataDum, "scienceDataTableToBindDum")

        Dim rowScienceDum As DataRow = Variables.TableScienceDataDum.NewRow()
        ' Column 1 is captioned Microsecond; the science data rows carry the microsecond part of
        ' the timestamp there, separately from the date and time text in column 0.
        rowScienceDum.Item(0) = "     Date & Time"
        rowScienceDum.Item(1) = "Microsecond"
        rowScienceDum.Item(2) = "  Voltage"
        rowScienceDum.Item(3) = "  Current"

        Variables.TableScienceDataDum.Rows.Add(rowScienceDum)

        rowScienceDum = Variables.TableScienceDataDum.NewRow()
        rowScienceDum.Item(0) = "        (GMT)"
        ' An empty string leaves a blank cell; a column left unset would hold DBNull and the grid
        ' would draw its null text there instead.
        rowScienceDum.Item(1) = ""
        rowScienceDum.Item(2) = "  (volts)"
        rowScienceDum.Item(3) = "  (amps)"

        Variables.TableScienceDataDum.Rows.Add(rowScienceDum)


        Dim tablestyleNODEHeader As New DataGridTableStyle

        tablestyleNODEHeader.MappingName = Variables.DatasetForScienceDataDum.Tables(0).ToString


        PMACSmain.DefInstance.DataGridDumHeaderFirstLine2.TableStyles.Add(tablestyleNODEHeader)

        PMACSmain.DefInstance.DataGridDumHeaderFirstLine2.TableStyles(0).RowHeadersVisible = False

        ' Widths 200, 100, 90 and 90 mirror DataGrid2's widths.
        PMACSmain.DefInstance.DataGridDumHeaderFirstLine2.TableStyles(0).GridColumnStyles(0).Width = 200
        PMACSmain.DefInstance.DataGridDumHeaderFirstLine2.TableStyles(0).GridColumnStyles(1).Width = 100
        PMACSmain.DefInstance.DataGridDumHeaderFirstLine2.TableStyles(0).GridColumnStyles(2).Width = 90
        PMACSmain.DefInstance.DataGridDumHeaderFirstLine2.TableStyles(0).GridColumnStyles(3).Width = 90


        ' The same header colors as the shore header grid, so both header strips look alike.
        PMACSmain.DefInstance.DataGridDumHeaderFirstLine2.TableStyles(0).BackColor() = System.Drawing.SystemColors.ScrollBar
        PMACSmain.DefInstance.DataGridDumHeaderFirstLine2.TableStyles(0).AlternatingBackColor() = System.Drawing.SystemColors.ScrollBar
        PMACSmain.DefInstance.DataGridDumHeaderFirstLine2.TableStyles(0).ForeColor() = System.Drawing.SystemColors.WindowText
        PMACSmain.DefInstance.DataGridDumHeaderFirstLine2.TableStyles(0).GridLineStyle() = DataGridLineStyle.Solid
        PMACSmain.DefInstance.DataGridDumHeaderFirstLine2.TableStyles(0).GridLineColor() = System.Drawing.SystemColors.WindowText

        '===========

    End Sub

    ''' <summary>
    ''' Formats the latest readings into one row for each data grid. The date and time strings come
    ''' from the caller, while voltage, current and power are read from Variables.Shore and
    ''' Variables.Science at the moment of the call. Each number is formatted, prefixed with eight
    ''' spaces and cut to its last nine characters, which right-aligns it in a fixed nine-character
    ''' field so the digits line up down the column.
    ''' </summary>
    Public Sub LoadGrid(ByVal ShoreDateTime As String, ByVal ScienceDateTime As String, ByVal Sciencemicrosec As String)
        Dim ShoreVoltage As Double
        Dim ShoreCurrent As Double
        Dim ShorePower As Double
        Dim SciVoltage As Double
        Dim SciCurrent As Double
        Dim MyShoreDateTime As String
        Dim MyShoreDate As String
        Dim MyShoreTime As String
        Dim MyShoreStationTime As String
        Dim MyShoreVoltage As String
        Dim MyShoreCurrent As String
        Dim MyShoreCurrent2 As String
        Dim MyShorePower As String
        Dim MySciVoltage As String

        MyShoreDateTime = ShoreDateTime

        'Science
        MyShoreDate = ScienceDateTime
        ' Three leading spaces position the microsecond text inside the 100-wide Time column.
        MyShoreTime = "   " & Sciencemicrosec

        ShoreVoltage = Variables.Shore.ShoreVoltage
        ' Worked example: a shore voltage of 375.26 formats with "####0.0" to "375.3", gains eight
        ' leading spaces and Right(..., 9) keeps "    375.3". Text longer than nine characters,
        ' such as 12345678.9, loses its leading characters and would show as "2345678.9".
        MyShoreVoltage = Format(ShoreVoltage, "####0.0")
        MyShoreVoltage = "        " & MyShoreVoltage
        MyShoreVoltage = Right(MyShoreVoltage, 9)

        ShoreCurrent = Variables.Shore.ShoreCurrent
        ' Current uses two decimals: 2.5 formats to "2.50" and ends as "     2.50".
        MyShoreCurrent = Format(ShoreCurrent, "####0.00")
        MyShoreCurrent = "        " & MyShoreCurrent
        ' The shore current is kept in MyShoreCurrent2 because MyShoreCurrent is reused below for
        ' the science current; the shore row must be built from MyShoreCurrent2.
        MyShoreCurrent2 = Right(MyShoreCurrent, 9)

        ' Power is computed from the unrounded values, not from the formatted strings: 375.26 V
        ' times 2.5 A gives 938.15, shown as "   938.15".
        ShorePower = Variables.Shore.ShoreCurrent * Variables.Shore.ShoreVoltage
        MyShorePower = Format(ShorePower, "####0.00")
        MyShorePower = "        " & MyShorePower
        MyShorePower = Right(MyShorePower, 9)

        SciVoltage = Variables.Science.SciVoltage
        ' The science voltage gets the same one-decimal, nine-character treatment as the shore
        ' voltage.
        MySciVoltage = Format(SciVoltage, "####0.0")
        MySciVoltage = "        " & MySciVoltage
        MySciVoltage = Right(MySciVoltage, 9)

        SciCurrent = Variables.Science.SciCurrent
        ' From here on MyShoreCurrent holds the science current, and it is passed as the science
        ' row's current below.
        MyShoreCurrent = Format(SciCurrent, "####0.00")
        MyShoreCurrent = "        " & MyShoreCurrent
        MyShoreCurrent = Right(MyShoreCurrent, 9)

        ' Each call writes to its own table and grid, so the science row being added first affects
        ' only which grid refreshes first.
        AddScienceNodeLineToDataGrid(MyShoreDate, _
        MyShoreTime, _
        MySciVoltage, _
        MyShoreCurrent)

        ' MyShoreStationTime is passed without ever being assigned; AddShoreStationLineToDataGrid
        ' does not store its time argument, so the shore row gets only the date text in its first
        ' column.
        AddShoreStationLineToDataGrid(MyShoreDateTime, _
        MyShoreStationTime, _
        MyShoreVoltage, _
        MyShoreCurrent2, _
        MyShorePower)

    End Sub

    ''' <summary>
    ''' Appends one row to the shore table with the date, voltage, current and power strings in that
    ''' column order. The MyTime argument is not written, because the shore table has no time
    ''' column. InitializeGrid must have run first so that Variables.TableShoreData and
    ''' DatasetForShoreData exist. Values are stored exactly as given, so callers pass already
    ''' formatted text.
    ''' </summary>
    Public Sub AddShoreStationLineToDataGrid(ByVal MyDate As String, ByVal MyTime As String, ByVal MyVoltage As String, ByVal MyCurrent As String, ByVal MyPower As String)

        Dim MyTimeColumnShore As System.Data.DataColumn = New DataColumn("Date")
        Dim MyVoltageColumnShore As System.Data.DataColumn = New DataColumn("Voltage")
        Dim MyCurrentColumnShore As System.Data.DataColumn = New DataColumn("Current")
        Dim MyPowerColumnShore As System.Data.DataColumn = New DataColumn("Power")

        MyTimeColumnShore.DataType = System.Type.GetType("System.String")

        ' Columns are filled by position, so the argument order here must match the order the
        ' columns were added in InitializeGrid.
        Dim rowShore As DataRow = Variables.TableShoreData.NewRow()
        rowShore.Item(0) = MyDate
        rowShore.Item(1) = MyVoltage
        rowShore.Item(2) = MyCurrent
        rowShore.Item(3) = MyPower

        Variables.TableShoreData.Rows.Add(rowShore)

        If (Variables.DatasetForShoreData.DataSetName Is "NewDataSet") Then Variables.DatasetForShoreDataDum = New DataSet()

        ' Rebinding the same DataSet and member makes DataGrid1 redraw with the row just added.
        PMACSmain.DefInstance.DataGrid1.SetDataBinding(Variables.DatasetForShoreData, "ShoreDataTableToBind")

        If PMACSmain.DefInstance.CheckBoxAutoBottom.Checked Then
            ' Scrolls DataGrid1 to its end; the property setter clamps 999999 to the last
            ' reachable position.
            PMACSmain.DefInstance.DataGrid1.marsDataGridCurrentRow = 999999
        End If

    End Sub

    ''' <summary>
    ''' Appends one row to the science table with Date, Time, Voltage and Current by position and
    ''' rebinds DataGrid2. InitializeGrid must have run first to create Variables.TableScienceData
    ''' and DatasetForScienceData.
    ''' </summary>
    Public Sub AddScienceNodeLineToDataGrid(ByVal MyDate As String, ByVal MyTime As String, ByVal MyVoltage As String, ByVal MyCurrent As String)

        Dim MyTimeColumnScience As System.Data.DataColumn = New DataColumn("Date")
        Dim MyMicroTimeColumnScience As System.Data.DataColumn = New DataColumn("Time")
        Dim MyVoltageColumnScience As System.Data.DataColumn = New DataColumn("Voltage")
        Dim MyCurrentColumnScience As System.Data.DataColumn = New DataColumn("Current")

        MyTimeColumnScience.DataType = System.Type.GetType("System.String")

        Dim rowScience As DataRow = Variables.TableScienceData.NewRow()
        rowScience.Item(0) = MyDate
        rowScience.Item(1) = MyTime
        rowScience.Item(2) = MyVoltage
        rowScience.Item(3) = MyCurrent

        Variables.TableScienceData.Rows.Add(rowScience)

        If (Variables.DatasetForScienceData.DataSetName Is "NewDataSet") Then Variables.DatasetForScienceDataDum = New DataSet()

        PMACSmain.DefInstance.DataGrid2.SetDataBinding(Variables.DatasetForScienceData, "ScienceDataTableToBind")

        ' Scrolling to the end needs both the check box and Variables.activeFlag being False;
        ' while the flag is True the grid keeps its position even with the box checked.
        If PMACSmain.DefInstance.CheckBoxAutoBottom1.Checked And Variables.activeFlag = False Then
            PMACSmain.DefInstance.DataGrid2.marsDataGridCurrentRow = 999999
        End If

    End Sub


    ' SE datagrid

    Public Sub InitializeSEGrid()

        ' Builds StateEstimationDataGrid the same way as InitializeGrid builds its grids: header
        ' grid first, then an eight-column string table in a DataSet, binding, and only then the
        ' table style, so that the eight column styles exist before their widths are set.
        DisplaySEDummyDatagrid()

        ' Create the table that will be bound to our DataGrid
        Variables.TableSEData = New DataTable("SEDataTableToBind")

        ' Create each column for the table
        '
        Dim MyTimeColumnSE As System.Data.DataColumn = New DataColumn("Date")
        ' Columns are filled by position in AddSELineToDataGrid and labelled in the same order by
        ' DisplaySEDummyDatagrid: date and time, shore station voltage and current,
        ' state-estimated shore station voltage and current, science node voltage, then
        ' state-estimated science node voltage and current.
        MyTimeColumnSE.DataType = System.Type.GetType("System.String")
        Variables.TableSEData.Columns.Add(MyTimeColumnSE)

        Dim MySSVoltageColumnSE As System.Data.DataColumn = New DataColumn("SSVoltage")
        MySSVoltageColumnSE.DataType = System.Type.GetType("System.String")
        Variables.TableSEData.Columns.Add(MySSVoltageColumnSE)

        Dim MySSCurrentColumnSE As System.Data.DataColumn = New DataColumn("SSCurrent")
        MySSCurrentColumnSE.DataType = System.Type.GetType("System.String")
        Variables.TableSEData.Columns.Add(MySSCurrentColumnSE)

        Dim MySESSVoltageColumnSE As System.Data.DataColumn = New DataColumn("SESSVoltage")
        MySESSVoltageColumnSE.DataType = System.Type.GetType("System.String")
        Variables.TableSEData.Columns.Add(MySESSVoltageColumnSE)

        Dim MySESSCurrentColumnSE As System.Data.DataColumn = New DataColumn("SESSCurrent")
        MySESSCurrentColumnSE.DataType = System.Type.GetType("System.String")
        Variables.TableSEData.Columns.Add(MySESSCurrentColumnSE)

        Dim MySNVoltageColumnSE As System.Data.DataColumn = New DataColumn("SNVoltage")
        MySNVoltageColumnSE.DataType = System.Type.GetType("System.String")
        Variables.TableSEData.Columns.Add(MySNVoltageColumnSE)

        Dim MySESNVoltageColumnSE As System.Data.DataColumn = New DataColumn("SESNVoltage")
        MySESNVoltageColumnSE.DataType = System.Type.GetType("System.String")
        Variables.TableSEData.Columns.Add(MySESNVoltageColumnSE)

        Dim MySESNCurrentColumnSE As System.Data.DataColumn = New DataColumn("SESNCurrent")
        MySESNCurrentColumnSE.DataType = System.Type.GetType("System.String")
        Variables.TableSEData.Columns.Add(MySESNCurrentColumnSE)

        ' Create the DataSet that will be bound to our datagrid
        ' and add our table to it
        Variables.DatasetForSEData = New DataSet()

        ' The table name SEDataTableToBind is also the data member used by AddSELineToDataGrid
        ' when it rebinds.
        Variables.DatasetForSEData.Tables.Add(Variables.TableSEData)


        ' Now bind the DataSet to the DataGrid
        ' and let it displays the table that
        ' we added to the dataset

        PMACSmain.DefInstance.StateEstimationDataGrid.SetDataBinding(Variables.DatasetForSEData, "SEDataTableToBind")

        Dim tablestyleSE As New DataGridTableStyle

        ' The mapping resolves to SEDataTableToBind, matching the bound member, so eight column
        ' styles are generated.
        tablestyleSE.MappingName = Variables.DatasetForSEData.Tables(0).ToString

        PMACSmain.DefInstance.StateEstimationDataGrid.TableStyles.Add(tablestyleSE)

        PMACSmain.DefInstance.StateEstimationDataGrid.TableStyles(0).RowHeadersVisible = False

        ' These eight widths (220, 120, 120, 140, 140, 120, 140, 140) are repeated on
        ' DataGridDumHeaderFirstLine3 and must stay equal to keep the header aligned.
        PMACSmain.DefInstance.StateEstimationDataGrid.TableStyles(0).GridColumnStyles(0).Width = 220
        PMACSmain.DefInstance.StateEstimationDataGrid.TableStyles(0).GridColumnStyles(1).Width = 120
        PMACSmain.DefInstance.StateEstimationDataGrid.TableStyles(0).GridColumnStyles(2).Width = 120
        PMACSmain.DefInstance.StateEstimationDataGrid.TableStyles(0).GridColumnStyles(3).Width = 140
        PMACSmain.DefInstance.StateEstimationDataGrid.TableStyles(0).GridColumnStyles(4).Width = 140
        PMACSmain.DefInstance.StateEstimationDataGrid.TableStyles(0).GridColumnStyles(5).Width = 120
        PMACSmain.DefInstance.StateEstimationDataGrid.TableStyles(0).GridColumnStyles(6).Width = 140
        PMACSmain.DefInstance.StateEstimationDataGrid.TableStyles(0).GridColumnStyles(7).Width = 140

        ' === SET "CHECKED" DURING STARTUP
        ' MUST COMMENT THIS OUT FOR FPGRID
        PMACSmain.DefInstance.CheckBoxAutoBottom2.Checked = True
    End Sub

    ''' <summary>
    ''' Builds the header strip above StateEstimationDataGrid: the same eight string columns, four
    ''' caption rows, the same widths as the data grid and the same header colors as the other
    ''' header grids.
    ''' </summary>
    Public Sub DisplaySEDummyDatagrid()

        ' === SE HEADER ===

        ' Create the table that will be bound to our DataGrid
        Variables.TableSEDataDum = New DataTable("SEDataTableToBindDum")

        ' Create each column for the table
        '
        Dim MyTimeColumnSEDum As System.Data.DataColumn = New DataColumn("Date")
        MyTimeColumnSEDum.DataType = System.Type.GetType("System.String")
        Variables.TableSEDataDum.Columns.Add(MyTimeColumnSEDum)

        Dim MySSVoltageColumnSEDum As System.Data.DataColumn = New DataColumn("SSVoltage")
        MySSVoltageColumnSEDum.DataType = System.Type.GetType("System.String")
        Variables.TableSEDataDum.Columns.Add(MySSVoltageColumnSEDum)

        Dim MySSCurrentColumnSEDum As System.Data.DataColumn = New DataColumn("SSCurrent")
        MySSCurrentColumnSEDum.DataType = System.Type.GetType("System.String")
        Variables.TableSEDataDum.Columns.Add(MySSCurrentColumnSEDum)

        Dim MySESSVoltageColumnSEDum As System.Data.DataColumn = New DataColumn("SESSVoltage")
        MySESSVoltageColumnSEDum.DataType = System.Type.GetType("System.String")
        Variables.TableSEDataDum.Columns.Add(MySESSVoltageColumnSEDum)

        Dim MySESSCurrentColumnSEDum As System.Data.DataColumn = New DataColumn("SESSCurrent")
        MySESSCurrentColumnSEDum.DataType = System.Type.GetType("System.String")
        Variables.TableSEDataDum.Columns.Add(MySESSCurrentColumnSEDum)

        Dim MySNVoltageColumnSEDum As System.Data.DataColumn = New DataColumn("SNVoltage")
        MySNVoltageColumnSEDum.DataType = System.Type.GetType("System.String")
        Variables.TableSEDataDum.Columns.Add(MySNVoltageColumnSEDum)

        Dim MySESNVoltageColumnSEDum As System.Data.DataColumn = New DataColumn("SESNVoltage")
        MySESNVoltageColumnSEDum.DataType = System.Type.GetType("System.String")
        Variables.TableSEDataDum.Columns.Add(MySESNVoltageColumnSEDum)

        Dim MySESNCurrentColumnSEDum As System.Data.DataColumn = New DataColumn("SESNCurrent")
        MySESNCurrentColumnSEDum.DataType = System.Type.GetType("System.String")
        Variables.TableSEDataDum.Columns.Add(MySESNCurrentColumnSEDum)

        ' Create the DataSet that will be bound to our datagrid
        ' and add our table to it
        Variables.DatasetForSEDataDum = New DataSet()

        Variables.DatasetForSEDataDum.Tables.Add(Variables.TableSEDataDum)

        ' Now bind the DataSet to the DataGrid
        ' and let it displays the table that
        ' we added to the dataset

        PMACSmain.DefInstance.DataGridDumHeaderFirstLine3.SetDataBinding(Variables.DatasetForSEDataDum, "SEDataTableToBindDum")

        ' The captions are spread over four rows: the first two give the source and the quantity,
        ' the third names the quantity under the state-estimated columns, and the fourth gives
        ' units. Cells that need no text get an empty string so they show blank rather than the
        ' grid's null text.
        Dim rowSEDum As DataRow = Variables.TableSEDataDum.NewRow()
        rowSEDum.Item(0) = "       Date & Time"
        rowSEDum.Item(1) = "Shore Station"
        rowSEDum.Item(2) = "Shore Station"
        rowSEDum.Item(3) = "State Estimated"
        rowSEDum.Item(4) = "State Estimated"
        rowSEDum.Item(5) = " Science Node"
        rowSEDum.Item(6) = "State Estimated"
        rowSEDum.Item(7) = "State Estimated"

        Variables.TableSEDataDum.Rows.Add(rowSEDum)

        rowSEDum = Variables.TableSEDataDum.NewRow()
        rowSEDum.Item(0) = "        (UTC)"
        rowSEDum.Item(1) = "   Voltage"
        rowSEDum.Item(2) = "   Current"
        rowSEDum.Item(3) = " Shore Station"
        rowSEDum.Item(4) = " SHore Station"
        rowSEDum.Item(5) = "   Voltage"
        rowSEDum.Item(6) = "  Science Node"
        rowSEDum.Item(7) = "  Science Node"

        Variables.TableSEDataDum.Rows.Add(rowSEDum)

        rowSEDum = Variables.TableSEDataDum.NewRow()
        rowSEDum.Item(0) = ""
        rowSEDum.Item(1) = ""
        rowSEDum.Item(2) = ""
        rowSEDum.Item(3) = "    Voltage"
        rowSEDum.Item(4) = "    Current"
        rowSEDum.Item(5) = ""
        rowSEDum.Item(6) = "    Voltage"
        rowSEDum.Item(7) = "    Current"

        Variables.TableSEDataDum.Rows.Add(rowSEDum)

        rowSEDum = Variables.TableSEDataDum.NewRow()
        rowSEDum.Item(0) = ""
        rowSEDum.Item(1) = "   (volts)"
        rowSEDum.Item(2) = "    (amps)"
        rowSEDum.Item(3) = "    (volts)"
        rowSEDum.Item(4) = "    (amps)"
        rowSEDum.Item(5) = "   (volts)"
        rowSEDum.Item(6) = "    (volts)"
        rowSEDum.Item(7) = "    (amps)"

        Variables.TableSEDataDum.Rows.Add(rowSEDum)

        Dim tablestyleSEHEADER As New DataGridTableStyle

        ' The style is added after binding, as elsewhere, so GridColumnStyles holds all eight
        ' columns for the width settings below.
        tablestyleSEHEADER.MappingName = Variables.DatasetForSEDataDum.Tables(0).ToString

        PMACSmain.DefInstance.DataGridDumHeaderFirstLine3.TableStyles.Add(tablestyleSEHEADER)

        PMACSmain.DefInstance.DataGridDumHeaderFirstLine3.TableStyles(0).RowHeadersVisible = False

        PMACSmain.DefInstance.DataGridDumHeaderFirstLine3.TableStyles(0).GridColumnStyles(0).Width = 220
        PMACSmain.DefInstance.DataGridDumHeaderFirstLine3.TableStyles(0).GridColumnStyles(1).Width = 120
        PMACSmain.DefInstance.DataGridDumHeaderFirstLine3.TableStyles(0).GridColumnStyles(2).Width = 120
        PMACSmain.DefInstance.DataGridDumHeaderFirstLine3.TableStyles(0).GridColumnStyles(3).Width = 140
        PMACSmain.DefInstance.DataGridDumHeaderFirstLine3.TableStyles(0).GridColumnStyles(4).Width = 140
        PMACSmain.DefInstance.DataGridDumHeaderFirstLine3.TableStyles(0).GridColumnStyles(5).Width = 120
        PMACSmain.DefInstance.DataGridDumHeaderFirstLine3.TableStyles(0).GridColumnStyles(6).Width = 140
        PMACSmain.DefInstance.DataGridDumHeaderFirstLine3.TableStyles(0).GridColumnStyles(7).Width = 140

        ' The same header colors as the shore and science header grids.
        PMACSmain.DefInstance.DataGridDumHeaderFirstLine3.TableStyles(0).BackColor() = System.Drawing.SystemColors.ScrollBar
        PMACSmain.DefInstance.DataGridDumHeaderFirstLine3.TableStyles(0).AlternatingBackColor() = System.Drawing.SystemColors.ScrollBar
        PMACSmain.DefInstance.DataGridDumHeaderFirstLine3.TableStyles(0).ForeColor() = System.Drawing.SystemColors.WindowText
        PMACSmain.DefInstance.DataGridDumHeaderFirstLine3.TableStyles(0).GridLineStyle() = DataGridLineStyle.Solid
        PMACSmain.DefInstance.DataGridDumHeaderFirstLine3.TableStyles(0).GridLineColor() = System.Drawing.SystemColors.WindowText

        '===========

    End Sub

    ''' <summary>
    ''' Formats the measured shore voltage, shore current and science voltage, passes the raw Double
    ''' values to EMS.StateEstimation, reads the estimates from x_est, and adds one eight-column row
    ''' to the state-estimation grid. Each value is prefixed with eleven spaces and then cut: shore
    ''' voltage to 10 characters, estimated science voltage to 11, all others to 9. Text longer than
    ''' its field loses leading characters, just as in LoadGrid.
    ''' </summary>
    Public Sub LoadSEGrid(ByVal DateTime As String)

        'Shore STation
        Dim MyDateTime As String
        Dim ShoreVoltage As Double
        Dim ShoreCurrent As Double
        Dim MyShoreVoltage As String
        Dim MyShoreCurrent As String

        'Science Node
        Dim SciVoltage As Double
        Dim MySciVoltage As String

        'SE Data
        Dim SEShoreVoltage As Double
        Dim SEShoreCurrent As Double
        Dim SESciVoltage As Double
        Dim MySEShoreVoltage As String
        Dim MySEShoreCurrent As String
        Dim MySESciVoltage As String
        Dim MySESciCurrent As String


        ' === SE INFORMATION ===================================================

        ' Get SE Information from StateEstimation Module

        ' Get Shore/Science values from Pop Micro Data packet.
        MyDateTime = DateTime

        ShoreVoltage = Variables.Shore.ShoreVoltage
        ' Worked example: 375.26 formats to "375.3" and Right(..., 10) keeps five spaces plus
        ' "375.3", one column wider than the other fields.
        MyShoreVoltage = Format(ShoreVoltage, "####0.0")
        MyShoreVoltage = "           " & MyShoreVoltage
        MyShoreVoltage = Right(MyShoreVoltage, 10)

        ShoreCurrent = Variables.Shore.ShoreCurrent
        MyShoreCurrent = Format(ShoreCurrent, "####0.00")
        MyShoreCurrent = "           " & MyShoreCurrent
        MyShoreCurrent = Right(MyShoreCurrent, 9)

        SciVoltage = Variables.Science.SciVoltage
        MySciVoltage = Format(SciVoltage, "####0.0")
        MySciVoltage = "           " & MySciVoltage
        MySciVoltage = Right(MySciVoltage, 9)

        ' State estimator inputs created from get functions declared within
        ' other objects.
        Dim ReturnStateEstimation As Object
        ' The returned object is not read; the values shown are taken from x_est after this call,
        ' so the call must stay before the x_est reads.
        ReturnStateEstimation = EMS.StateEstimation(ShoreVoltage, ShoreCurrent, SciVoltage)

        ' the (x_est) decleration was taken out of the orginal prototype module
        ' and placed into the Variables.vb module

        SEShoreVoltage = x_est(0, 0)
        ' x_est is read as a column vector: row 0 is shown as the estimated shore voltage, row 1
        ' as the estimated shore current and row 2 as the estimated science voltage.
        MySEShoreVoltage = Format(SEShoreVoltage, "####0.0")
        MySEShoreVoltage = "           " & MySEShoreVoltage
        MySEShoreVoltage = Right(MySEShoreVoltage, 9)

        SEShoreCurrent = x_est(1, 0)
        MySEShoreCurrent = Format(SEShoreCurrent, "####0.00")
        MySEShoreCurrent = "           " & MySEShoreCurrent
        MySEShoreCurrent = Right(MySEShoreCurrent, 9)

        SESciVoltage = x_est(2, 0)
        MySESciVoltage = Format(SESciVoltage, "####0.0")
        MySESciVoltage = "           " & MySESciVoltage
        ' This field keeps 11 characters, so values up to eleven characters wide are shown whole.
        MySESciVoltage = Right(MySESciVoltage, 11)

        ' The estimated science node current cell shows the same text as the estimated shore
        ' current.
        MySESciCurrent = MySEShoreCurrent


        ' The argument order follows the table's column order, which is also the order
        ' AddSELineToDataGrid writes them in.
        AddSELineToDataGrid(MyDateTime, MyShoreVoltage, MyShoreCurrent, _
        MySEShoreVoltage, MySEShoreCurrent, _
        MySciVoltage, MySESciVoltage, MySESciCurrent)

    End Sub

    ''' <summary>
    ''' Appends one eight-column row to the state-estimation table by position, rebinds
    ''' StateEstimationDataGrid and, when CheckBoxAutoBottom2 is checked, scrolls to the newest row.
    ''' The argument order must match the column order set in InitializeSEGrid, and that routine
    ''' must have run first so the table and DataSet exist.
    ''' </summary>
    Public Sub AddSELineToDataGrid(ByVal MyDateTime As String, ByVal MyShoreVoltage As String, _
        ByVal MyShoreCurrent As String, ByVal MySEShoreVoltage As String, ByVal MySEShoreCurrent As String, _
        ByVal MyScienceVoltage As String, ByVal MySEScienceVoltage As String, _
        ByVal MySEScienceCurrent As String)

        Dim MyTimeColumnSE As System.Data.DataColumn = New DataColumn("Date")
        Dim MySSVoltageColumnSE As System.Data.DataColumn = New DataColumn("SSVoltage")
        Dim MySSCurrentColumnSE As System.Data.DataColumn = New DataColumn("SSCurrent")
        Dim MySESSVoltageColumnSE As System.Data.DataColumn = New DataColumn("SESSVoltage")
        Dim MySESSCurrentColumnSE As System.Data.DataColumn = New DataColumn("SESSCurrent")
        Dim MySNVoltageColumnSE As System.Data.DataColumn = New DataColumn("SNVoltage")
        Dim MySESNVoltageColumnSE As System.Data.DataColumn = New DataColumn("SESNVoltage")
        Dim MySESNCurrentColumnSE As System.Data.DataColumn = New DataColumn("SESNCurrent")

        MyTimeColumnSE.DataType = System.Type.GetType("System.String")

        Dim rowSE As DataRow = Variables.TableSEData.NewRow()
        rowSE.Item(0) = MyDateTime
        rowSE.Item(1) = MyShoreVoltage
        rowSE.Item(2) = MyShoreCurrent
        rowSE.Item(3) = MySEShoreVoltage
        rowSE.Item(4) = MySEShoreCurrent
        rowSE.Item(5) = MyScienceVoltage
        rowSE.Item(6) = MySEScienceVoltage
        rowSE.Item(7) = MySEScienceCurrent

        Variables.TableSEData.Rows.Add(rowSE)

        If (Variables.DatasetForSEData.DataSetName Is "NewDataSet") Then Variables.DatasetForSEDataDum = New DataSet()

        ' Rebinding refreshes the grid with the new row.
        PMACSmain.DefInstance.StateEstimationDataGrid.SetDataBinding(Variables.DatasetForSEData, "SEDataTableToBind")

        If PMACSmain.DefInstance.CheckBoxAutoBottom2.Checked Then
            PMACSmain.DefInstance.StateEstimationDataGrid.marsDataGridCurrentRow = 999999
        End If

    End Sub

    ''' <summary>
    ''' Empties only the shore and science data tables; the header tables, the state-estimation
    ''' table and the alarm table keep their rows. The tables and DataSets stay the same objects, so
    ''' later Add calls keep appending to them.
    ''' </summary>
    Public Sub ClearDataGrid()

        ' Each grid is scrolled back to its first row while its rows still exist: the grid keeps
        ' its scroll position through the clear, and the next added row would scroll from there.
        PMACSmain.DefInstance.DataGrid1.marsDataGridCurrentRow = 0
        PMACSmain.DefInstance.DataGrid2.marsDataGridCurrentRow = 0

        'clear shore station datagrid
        Variables.TableShoreData.Rows.Clear()
        ' Rebinding after Rows.Clear makes DataGrid1 redraw with the now empty table.
        PMACSmain.DefInstance.DataGrid1.SetDataBinding(Variables.DatasetForShoreData, "ShoreDataTableToBind")

        'clear science node datagrid
        Variables.TableScienceData.Rows.Clear()
        PMACSmain.DefInstance.DataGrid2.SetDataBinding(Variables.DatasetForScienceData, "ScienceDataTableToBind")

    End Sub

    ''' <summary>
    ''' Builds the nine-column alarm event table and shows it in two grids, PMACSalarm's AlarmGrid
    ''' and frm1.AlarmGrid. Both are bound to the same DataSet, so a row added once appears in both.
    ''' Each grid gets its own DataGridTableStyle object, because a table style belongs to a single
    ''' grid, and both get the widths used by the alarm header grids. frm1 is used directly, so it
    ''' must already refer to a form instance when this runs.
    ''' </summary>
    Sub InitializeAlarmGrid()
        ' === INITIALIZE ALARM GRID ===
        DisplayAlarmHeaderDummyDatagrid()

        ' Create the table that will be bound to our DataGrid
        Variables.TableAlarmData = New DataTable("AlarmDataTableToBind")

        ' Create each column for the table
        '
        Dim MyDateColumn As DataColumn = New DataColumn("Date")
        ' Columns in order: Date, Time, Load, Type, Old Status, New Status, Old Current Limit, New
        ' Current Limit, Description; AddAlarmLineToDataGrid writes them by index 0 to 8.
        MyDateColumn.DataType = System.Type.GetType("System.String")
        Variables.TableAlarmData.Columns.Add(MyDateColumn)

        Dim MyTimeColumn As DataColumn = New DataColumn("Time")
        MyTimeColumn.DataType = System.Type.GetType("System.String")
        Variables.TableAlarmData.Columns.Add(MyTimeColumn)

        Dim MyLoadNameColumn As DataColumn = New DataColumn("Load")
        MyLoadNameColumn.DataType = System.Type.GetType("System.String")
        Variables.TableAlarmData.Columns.Add(MyLoadNameColumn)

        Dim MySetLimitColumn As DataColumn = New DataColumn("Type")
        MySetLimitColumn.DataType = System.Type.GetType("System.String")
        Variables.TableAlarmData.Columns.Add(MySetLimitColumn)

        Dim MyOldStatusColumn As DataColumn = New DataColumn("Old Status")
        MyOldStatusColumn.DataType = System.Type.GetType("System.String")
        Variables.TableAlarmData.Columns.Add(MyOldStatusColumn)

        Dim MyNewStatusColumn As DataColumn = New DataColumn("New Status")
        MyNewStatusColumn.DataType = System.Type.GetType("System.String")
        Variables.TableAlarmData.Columns.Add(MyNewStatusColumn)

        Dim MyOldCurrentLimitColumn As DataColumn = New DataColumn("Old Current Limit")
        MyOldCurrentLimitColumn.DataType = System.Type.GetType("System.String")
        Variables.TableAlarmData.Columns.Add(MyOldCurrentLimitColumn)

        Dim MyCurrentLimitColumn As DataColumn = New DataColumn("New Current Limit")
        MyCurrentLimitColumn.DataType = System.Type.GetType("System.String")
        Variables.TableAlarmData.Columns.Add(MyCurrentLimitColumn)

        Dim MyAlarmColumn As DataColumn = New DataColumn("Description")
        MyAlarmColumn.DataType = System.Type.GetType("System.String")
        Variables.TableAlarmData.Columns.Add(MyAlarmColumn)

        ' Create the DataSet that will be bound to our datagrid
        ' and add our table to it
        Variables.DatasetForAlarmData = New DataSet()

        Variables.DatasetForAlarmData.Tables.Add(Variables.TableAlarmData)

        ' Now bind the DataSet to the DataGrid
        ' and let it displays the table that
        ' we added to the dataset

        PMACSalarm.DefInstance.AlarmGrid.SetDataBinding(Variables.DatasetForAlarmData, "AlarmDataTableToBind")
        ' The second grid is bound to the very same DataSet and member, not to a copy.
        frm1.AlarmGrid.SetDataBinding(Variables.DatasetForAlarmData, "AlarmDataTableToBind")

        ' Create Style Table for Alarm EVT Messages
        Dim tablestyleALARM As New DataGridTableStyle

        ' The style is added after binding so its nine column styles are generated from the table.
        tablestyleALARM.MappingName = Variables.DatasetForAlarmData.Tables(0).ToString

        PMACSalarm.DefInstance.AlarmGrid.TableStyles.Add(tablestyleALARM)

        PMACSalarm.DefInstance.AlarmGrid.TableStyles(0).RowHeadersVisible = False

        ' Widths 200, 100, 160, 160, 110, 110, 100, 100 and 170 are repeated on frm1's grid and on
        ' both header grids; changing one set means changing all four.
        PMACSalarm.DefInstance.AlarmGrid.TableStyles(0).GridColumnStyles(0).Width = 200
        PMACSalarm.DefInstance.AlarmGrid.TableStyles(0).GridColumnStyles(1).Width = 100
        PMACSalarm.DefInstance.AlarmGrid.TableStyles(0).GridColumnStyles(2).Width = 160
        PMACSalarm.DefInstance.AlarmGrid.TableStyles(0).GridColumnStyles(3).Width = 160
        PMACSalarm.DefInstance.AlarmGrid.TableStyles(0).GridColumnStyles(4).Width = 110
        PMACSalarm.DefInstance.AlarmGrid.TableStyles(0).GridColumnStyles(5).Width = 110
        PMACSalarm.DefInstance.AlarmGrid.TableStyles(0).GridColumnStyles(6).Width = 100
        PMACSalarm.DefInstance.AlarmGrid.TableStyles(0).GridColumnStyles(7).Width = 100
        PMACSalarm.DefInstance.AlarmGrid.TableStyles(0).GridColumnStyles(8).Width = 170
        ' ==================================================================================================================

        ' === SET "CHECKED" DURING STARTUP
        ' MUST COMMENT THIS OUT FOR FPGRID
        PMACSalarm.DefInstance.CheckBoxAutoBottom.Checked = True

        ' Create Style Table for Alarm EVT Messages
        Dim tablestyleALARM2 As New DataGridTableStyle

        ' A second style object with the same mapping name; the first one is already attached to
        ' PMACSalarm's grid.
        tablestyleALARM2.MappingName = Variables.DatasetForAlarmData.Tables(0).ToString

        frm1.AlarmGrid.TableStyles.Add(tablestyleALARM2)

        frm1.AlarmGrid.TableStyles(0).RowHeadersVisible = False

        ' Same widths as PMACSalarm's grid, so both windows show the table with identical columns.
        frm1.AlarmGrid.TableStyles(0).GridColumnStyles(0).Width = 200
        frm1.AlarmGrid.TableStyles(0).GridColumnStyles(1).Width = 100
        frm1.AlarmGrid.TableStyles(0).GridColumnStyles(2).Width = 160
        frm1.AlarmGrid.TableStyles(0).GridColumnStyles(3).Width = 160
        frm1.AlarmGrid.TableStyles(0).GridColumnStyles(4).Width = 110
        frm1.AlarmGrid.TableStyles(0).GridColumnStyles(5).Width = 110
        frm1.AlarmGrid.TableStyles(0).GridColumnStyles(6).Width = 100
        frm1.AlarmGrid.TableStyles(0).GridColumnStyles(7).Width = 100
        frm1.AlarmGrid.TableStyles(0).GridColumnStyles(8).Width = 170
        ' ==================================================
        frm1.CheckBoxAutoBottom.Checked = True

        '==================================================


    End Sub
    ''' <summary>
    ''' Builds the alarm header strip: a nine-column string table with two caption rows, bound to
    ''' AlarmGridFirstLine on both PMACSalarm and frm1 through one shared DataSet. Each header grid
    ''' gets its own table style with the alarm grid widths and the header colors used by the other
    ''' header grids.
    ''' </summary>
    Public Sub DisplayAlarmHeaderDummyDatagrid()
        ' === ALARM HEADER ===

        ' Create the table that will be bound to our DataGrid
        Variables.TableAlarmDataDum = New DataTable("AlarmDataTableToBindDum")

        ' Create each column for the table
        '
        Dim MyDateColumnDum As DataColumn = New DataColumn("Date")
        MyDateColumnDum.DataType = System.Type.GetType("System.String")
        Variables.TableAlarmDataDum.Columns.Add(MyDateColumnDum)

        Dim MyTimeColumnDum As DataColumn = New DataColumn("Time")
        MyTimeColumnDum.DataType = System.Type.GetType("System.String")
        Variables.TableAlarmDataDum.Columns.Add(MyTimeColumnDum)

        Dim MyLoadNameColumnDum As DataColumn = New DataColumn("Load")
        MyLoadNameColumnDum.DataType = System.Type.GetType("System.String")
        Variables.TableAlarmDataDum.Columns.Add(MyLoadNameColumnDum)

        Dim MySetLimitColumnDum As DataColumn = New DataColumn("Type")
        MySetLimitColumnDum.DataType = System.Type.GetType("System.String")
        Variables.TableAlarmDataDum.Columns.Add(MySetLimitColumnDum)

        Dim MyOldStatusColumnDum As DataColumn = New DataColumn("Old Status")
        MyOldStatusColumnDum.DataType = System.Type.GetType("System.String")
        Variables.TableAlarmDataDum.Columns.Add(MyOldStatusColumnDum)

        Dim MyNewStatusColumnDum As DataColumn = New DataColumn("New Status")
        MyNewStatusColumnDum.DataType = System.Type.GetType("System.String")
        Variables.TableAlarmDataDum.Columns.Add(MyNewStatusColumnDum)

        Dim MyOldCurrentLimitColumnDum As DataColumn = New DataColumn("Old Current Limit")
        MyOldCurrentLimitColumnDum.DataType = System.Type.GetType("System.String")
        Variables.TableAlarmDataDum.Columns.Add(MyOldCurrentLimitColumnDum)

        Dim MyCurrentLimitColumnDum As DataColumn = New DataColumn("New Current Limit")
        MyCurrentLimitColumnDum.DataType = System.Type.GetType("System.String")
        Variables.TableAlarmDataDum.Columns.Add(MyCurrentLimitColumnDum)

        Dim MyAlarmColumnDum As DataColumn = New DataColumn("Description")
        MyAlarmColumnDum.DataType = System.Type.GetType("System.String")
        Variables.TableAlarmDataDum.Columns.Add(MyAlarmColumnDum)

        ' Create the DataSet that will be bound to our datagrid
        ' and add our table to it
        Variables.DatasetForAlarmDataDum = New DataSet()

        Variables.DatasetForAlarmDataDum.Tables.Add(Variables.TableAlarmDataDum)

        ' Now bind the DataSet to the DataGrid
        ' and let it displays the table that
        ' we added to the dataset

        PMACSalarm.DefInstance.AlarmGridFirstLine.SetDataBinding(Variables.DatasetForAlarmDataDum, "AlarmDataTableToBindDum")
        ' Both header grids are bound before the caption rows are added, and both show them
        ' through the shared table.
        frm1.AlarmGridFirstLine.SetDataBinding(Variables.DatasetForAlarmDataDum, "AlarmDataTableToBindDum")
        Dim rowAlarmDum As DataRow = Variables.TableAlarmDataDum.NewRow()
        rowAlarmDum.Item(0) = "     Date & Time"
        rowAlarmDum.Item(1) = "Microsecond"
        rowAlarmDum.Item(2) = " Load ID/Bus ID"
        rowAlarmDum.Item(3) = "       Type"
        rowAlarmDum.Item(4) = " Old Status"
        rowAlarmDum.Item(5) = " New Status"
        rowAlarmDum.Item(6) = "    Old"
        rowAlarmDum.Item(7) = "    New"
        rowAlarmDum.Item(8) = "   Description"

        Variables.TableAlarmDataDum.Rows.Add(rowAlarmDum)

        rowAlarmDum = Variables.TableAlarmDataDum.NewRow()
        rowAlarmDum.Item(0) = "        (GMT)"
        rowAlarmDum.Item(1) = ""
        rowAlarmDum.Item(2) = ""
        rowAlarmDum.Item(3) = ""
        rowAlarmDum.Item(4) = ""
        rowAlarmDum.Item(5) = ""
        ' The Old and New captions in row one continue as Limit in row two, labelling columns 6
        ' and 7 as the old and new current limits.
        rowAlarmDum.Item(6) = "   Limit"
        rowAlarmDum.Item(7) = "   Limit"
        rowAlarmDum.Item(8) = ""

        Variables.TableAlarmDataDum.Rows.Add(rowAlarmDum)

        ' Create Style Table for Alarm EVT Messages
        Dim tablestyleALARMHEADER As New DataGridTableStyle

        ' This style goes to PMACSalarm's header grid; a separate one is made below for frm1's.
        tablestyleALARMHEADER.MappingName = Variables.DatasetForAlarmDataDum.Tables(0).ToString

        PMACSalarm.DefInstance.AlarmGridFirstLine.TableStyles.Add(tablestyleALARMHEADER)

        PMACSalarm.DefInstance.AlarmGridFirstLine.TableStyles(0).RowHeadersVisible = False
        PMACSalarm.DefInstance.AlarmGridFirstLine.TableStyles(0).GridColumnStyles(0).Width = 200
        PMACSalarm.DefInstance.AlarmGridFirstLine.TableStyles(0).GridColumnStyles(1).Width = 100
        PMACSalarm.DefInstance.AlarmGridFirstLine.TableStyles(0).GridColumnStyles(2).Width = 160
        PMACSalarm.DefInstance.AlarmGridFirstLine.TableStyles(0).GridColumnStyles(3).Width = 160
        PMACSalarm.DefInstance.AlarmGridFirstLine.TableStyles(0).GridColumnStyles(4).Width = 110
        PMACSalarm.DefInstance.AlarmGridFirstLine.TableStyles(0).GridColumnStyles(5).Width = 110
        PMACSalarm.DefInstance.AlarmGridFirstLine.TableStyles(0).GridColumnStyles(6).Width = 100
        PMACSalarm.DefInstance.AlarmGridFirstLine.TableStyles(0).GridColumnStyles(7).Width = 100
        PMACSalarm.DefInstance.AlarmGridFirstLine.TableStyles(0).GridColumnStyles(8).Width = 170

        ' The same header colors as the other header grids.
        PMACSalarm.DefInstance.AlarmGridFirstLine.TableStyles(0).BackColor() = System.Drawing.SystemColors.ScrollBar
        PMACSalarm.DefInstance.AlarmGridFirstLine.TableStyles(0).AlternatingBackColor() = System.Drawing.SystemColors.ScrollBar
        PMACSalarm.DefInstance.AlarmGridFirstLine.TableStyles(0).ForeColor() = System.Drawing.SystemColors.WindowText
        PMACSalarm.DefInstance.AlarmGridFirstLine.TableStyles(0).GridLineStyle() = DataGridLineStyle.Solid
        PMACSalarm.DefInstance.AlarmGridFirstLine.TableStyles(0).GridLineColor() = System.Drawing.SystemColors.WindowText

        ' ==================================================
        ' Create Style Table for Alarm EVT Messages
        Dim tablestyleALARMHEADER2 As New DataGridTableStyle

        ' Second style object for frm1's header grid, mapping the same table.
        tablestyleALARMHEADER2.MappingName = Variables.DatasetForAlarmDataDum.Tables(0).ToString

        frm1.AlarmGridFirstLine.TableStyles.Add(tablestyleALARMHEADER2)

        frm1.AlarmGridFirstLine.TableStyles(0).RowHeadersVisible = False
        frm1.AlarmGridFirstLine.TableStyles(0).GridColumnStyles(0).Width = 200
        frm1.AlarmGridFirstLine.TableStyles(0).GridColumnStyles(1).Width = 100
        frm1.AlarmGridFirstLine.TableStyles(0).GridColumnStyles(2).Width = 160
        frm1.AlarmGridFirstLine.TableStyles(0).GridColumnStyles(3).Width = 160
        frm1.AlarmGridFirstLine.TableStyles(0).GridColumnStyles(4).Width = 110
        frm1.AlarmGridFirstLine.TableStyles(0).GridColumnStyles(5).Width = 110
        frm1.AlarmGridFirstLine.TableStyles(0).GridColumnStyles(6).Width = 100
        frm1.AlarmGridFirstLine.TableStyles(0).GridColumnStyles(7).Width = 100
        frm1.AlarmGridFirstLine.TableStyles(0).GridColumnStyles(8).Width = 170

        frm1.AlarmGridFirstLine.TableStyles(0).BackColor() = System.Drawing.SystemColors.ScrollBar
        frm1.AlarmGridFirstLine.TableStyles(0).AlternatingBackColor() = System.Drawing.SystemColors.ScrollBar
        frm1.AlarmGridFirstLine.TableStyles(0).ForeColor() = System.Drawing.SystemColors.WindowText
        frm1.AlarmGridFirstLine.TableStyles(0).GridLineStyle() = DataGridLineStyle.Solid
        frm1.AlarmGridFirstLine.TableStyles(0).GridLineColor() = System.Drawing.SystemColors.WindowText

        '===========

    End Sub
    ''' <summary>
    ''' Builds one alarm row from MyLoad, an Object read late-bound, so the members named in the
    ''' branch taken must exist on whatever object is passed or the call fails at run time.
    ''' MyLoadType picks the member set: 1 reads the members ending in 400, 2 those ending in 48, 3,
    ''' 4 and 5 the unsuffixed ones, and 6 only FaultedBus. Any other value fills only Date and
    ''' Time, and the remaining cells stay DBNull and show the grid's null text.
    ''' </summary>
    Sub AddAlarmLineToDataGrid(ByVal MyDate As String, ByVal MyTime As String, ByVal MyLoad As Object, ByVal MyLoadType As Integer)
        Dim MyDateColumn As System.Data.DataColumn = New DataColumn("Date")
        Dim MyTimeColumn As System.Data.DataColumn = New DataColumn("Time")
        Dim MyLoadNameColumn As System.Data.DataColumn = New DataColumn("Load")
        Dim MySetLimitColumn As System.Data.DataColumn = New DataColumn("Type")
        Dim MyOldStatusColumn As System.Data.DataColumn = New DataColumn("Old Status")
        Dim MyNewStatusColumn As System.Data.DataColumn = New DataColumn("New Status")
        Dim MyOldCurrentLimitColumn As System.Data.DataColumn = New DataColumn("Old Current Limit")
        Dim MyCurrentLimitColumn As System.Data.DataColumn = New DataColumn("New Current Limit")
        Dim MyAlarmColumn As System.Data.DataColumn = New DataColumn("Description")
        MyDateColumn.DataType = System.Type.GetType("System.String")

        Dim rowAlarm As DataRow = Variables.TableAlarmData.NewRow()
        ' Date and Time are written for every MyLoadType, including values that match no branch
        ' below.
        rowAlarm.Item(0) = MyDate
        rowAlarm.Item(1) = MyTime
        If MyLoadType = 1 Then
            'Science Node Load

            rowAlarm.Item(2) = MyLoad.Load400Name

            ' A ChangeType400 of 0 is treated as a startup entry: there is no earlier state or
            ' limit, so Old Status and the old limit show N/A and only the new state and current
            ' limit are filled.
            If MyLoad.ChangeType400 = 0 Then
                'startup message
                rowAlarm.Item(4) = "     N/A"
                ' A state other than ISOLATED, OFF or ON matches no case and leaves New Status as
                ' DBNull.
                Select Case MyLoad.LoadState400
                    Case LoadState.ISOLATED
                        rowAlarm.Item(5) = "  ISOLATED"
                    Case LoadState.OFF
                        rowAlarm.Item(5) = "     OFF"
                    Case LoadState.ON
                        rowAlarm.Item(5) = "     ON"
                End Select
                rowAlarm.Item(8) = "   System Startup"
                rowAlarm.Item(3) = "     Startup"
                rowAlarm.Item(6) = "    N/A"
                ' The limit is joined as text with its default string form; for example a limit of
                ' 2.5 gives "   2.5 A".
                rowAlarm.Item(7) = "   " & MyLoad.Load400CurrentLimit & " A"
            Else
                'change state or set limits message
                Select Case MyLoad.Load400OldState
                    Case LoadState.ISOLATED
                        rowAlarm.Item(4) = "  ISOLATED"
                    Case LoadState.OFF
                        rowAlarm.Item(4) = "     OFF"
                    Case LoadState.ON
                        rowAlarm.Item(4) = "     ON"
                End Select
                Select Case MyLoad.LoadState400
                    Case LoadState.ISOLATED
                        rowAlarm.Item(5) = "  ISOLATED"
                    Case LoadState.OFF
                        rowAlarm.Item(5) = "     OFF"
                    Case LoadState.ON
                        rowAlarm.Item(5) = "     ON"
                End Select
                ' An empty Load400Error text is shown as Operator Action; any other text is copied
                ' into the Description cell unchanged.
                If MyLoad.Load400Error = "" Then
                    rowAlarm.Item(8) = "   Operator Action"
                Else
                    rowAlarm.Item(8) = MyLoad.Load400Error
                End If

                ' A ChangeType400 of 1 is labelled Set Limit; every other nonzero value is
                ' labelled Change State.
                If MyLoad.ChangeType400 = 1 Then
                    rowAlarm.Item(3) = "    Set Limit"
                Else
                    rowAlarm.Item(3) = "   Change State"
                End If
                ' Both limits are shown, so a set-limit entry shows the limit before and after,
                ' e.g. "   2.5 A" and "   3 A".
                rowAlarm.Item(6) = "   " & MyLoad.Load400OldCurrentLimit & " A"
                rowAlarm.Item(7) = "   " & MyLoad.Load400CurrentLimit & " A"
            End If
        ElseIf MyLoadType = 2 Then
            'Science Node Bus
            rowAlarm.Item(2) = MyLoad.Load48Name
            ' Same layout as the MyLoadType 1 branch, reading the members that end in 48 instead.
            If MyLoad.ChangeType48 = 0 Then
                'startup message
                rowAlarm.Item(4) = "     N/A"
                Select Case MyLoad.LoadState48
                    Case LoadState.ISOLATED
                        rowAlarm.Item(5) = "  ISOLATED"
                    Case LoadState.OFF
                        rowAlarm.Item(5) = "     OFF"
                    Case LoadState.ON
                        rowAlarm.Item(5) = "     ON"
                End Select
                rowAlarm.Item(8) = "   System Startup"
                rowAlarm.Item(3) = "     Startup"
                rowAlarm.Item(6) = "    N/A"
                rowAlarm.Item(7) = "   " & MyLoad.Load48CurrentLimit & " A"
            Else
                'change state or set limits message
                Select Case MyLoad.Load48OldState
                    Case LoadState.ISOLATED
                        rowAlarm.Item(4) = "  ISOLATED"
                    Case LoadState.OFF
                        rowAlarm.Item(4) = "     OFF"
                    Case LoadState.ON
                        rowAlarm.Item(4) = "     ON"
                End Select
                Select Case MyLoad.LoadState48
                    Case LoadState.ISOLATED
                        rowAlarm.Item(5) = "  ISOLATED"
                    Case LoadState.OFF
                        rowAlarm.Item(5) = "     OFF"
                    Case LoadState.ON
                        rowAlarm.Item(5) = "     ON"
                End Select
                ' As above, an empty Load48Error is shown as Operator Action.
                If MyLoad.Load48Error = "" Then
                    rowAlarm.Item(8) = "   Operator Action"
                Else
                    rowAlarm.Item(8) = MyLoad.Load48Error
                End If
                ' A ChangeType48 of 1 is Set Limit; any other nonzero value is Change State.
                If MyLoad.ChangeType48 = 1 Then
                    rowAlarm.Item(3) = "    Set Limit"
                Else
                    rowAlarm.Item(3) = "   Change State"
                End If
                rowAlarm.Item(6) = "   " & MyLoad.Load48OldCurrentLimit & " A"
                rowAlarm.Item(7) = "   " & MyLoad.Load48CurrentLimit & " A"
            End If
        ElseIf MyLoadType = 3 Or MyLoadType = 4 Or MyLoadType = 5 Then
            'Shore Station Load
            rowAlarm.Item(2) = MyLoad.LoadName
            ' Three MyLoadType values share this branch and read the same unsuffixed members; only
            ' OFF and ON are mapped, so an ISOLATED state would leave the status cell DBNull.
            If MyLoad.ChangeType = 0 Then
                'startup message
                rowAlarm.Item(4) = "     N/A"
                Select Case MyLoad.LoadState
                    Case LoadState.OFF
                        rowAlarm.Item(5) = "     OFF"
                    Case LoadState.ON
                        rowAlarm.Item(5) = "     ON"
                End Select
                rowAlarm.Item(8) = "   System Startup"
                rowAlarm.Item(3) = "     Startup"
                rowAlarm.Item(6) = "    N/A"
                rowAlarm.Item(7) = "   " & MyLoad.LoadCurrentLimit & " A"
            Else
                'change state or set limits message
                Select Case MyLoad.LoadOldState
                    Case LoadState.OFF
                        rowAlarm.Item(4) = "     OFF"
                    Case LoadState.ON
                        rowAlarm.Item(4) = "     ON"
                End Select
                Select Case MyLoad.LoadState
                    Case LoadState.OFF
                        rowAlarm.Item(5) = "     OFF"
                    Case LoadState.ON
                        rowAlarm.Item(5) = "     ON"
                End Select
                ' An empty LoadError is shown as Operator Action, otherwise the error text itself.
                If MyLoad.LoadError = "" Then
                    rowAlarm.Item(8) = "   Operator Action"
                Else
                    rowAlarm.Item(8) = MyLoad.LoadError
                End If
                ' A ChangeType of 1 is Set Limit; any other nonzero value is Change State.
                If MyLoad.ChangeType = 1 Then
                    rowAlarm.Item(3) = "    Set Limit"
                Else
                    rowAlarm.Item(3) = "   Change State"
                End If
                rowAlarm.Item(6) = "   " & MyLoad.LoadOldCurrentLimit & " A"
                rowAlarm.Item(7) = "   " & MyLoad.LoadCurrentLimit & " A"
            End If


        ElseIf MyLoadType = 6 Then

            'fault unfortunatly must know devices before hand
            rowAlarm.Item(2) = MyLoad.FaultedBus

            ' A MyLoadType 6 entry carries no states or limits, so every status and limit cell
            ' shows N/A and only the bus name comes from MyLoad.
            rowAlarm.Item(4) = "     N/A"
            rowAlarm.Item(5) = "     N/A"

            rowAlarm.Item(8) = "Ground fault detected"
            rowAlarm.Item(3) = "     Ground Fault"
            rowAlarm.Item(6) = "    N/A"
            rowAlarm.Item(7) = "    N/A"

        End If

        ' Both alarm grids show this shared table; each is rebound below so it redraws with the
        ' new row.
        Variables.TableAlarmData.Rows.Add(rowAlarm)
        If (Variables.DatasetForAlarmData.DataSetName Is "NewDataSet") Then Variables.DatasetForAlarmDataDum = New DataSet()

        PMACSalarm.DefInstance.AlarmGrid.SetDataBinding(Variables.DatasetForAlarmData, "AlarmDataTableToBind")
        frm1.AlarmGrid.SetDataBinding(Variables.DatasetForAlarmData, "AlarmDataTableToBind")

        ' Only PMACSalarm's check box is read; when it is checked, both grids scroll to the end
        ' whatever frm1.CheckBoxAutoBottom says.
        If PMACSalarm.DefInstance.CheckBoxAutoBottom.Checked Then
            PMACSalarm.DefInstance.AlarmGrid.marsDataGridCurrentRow = 999999
            frm1.AlarmGrid.marsDataGridCurrentRow = 999999
        End If
    End Sub



End Module

Namespace marsDataGrid
    ' DataGrid whose vertical scroll position can be read and set.
    Public Class marsScrollDataGrid
        Inherits Windows.Forms.DataGrid
        Private CurrentRow As Int32
        Public Sub New()
        End Sub

        ''' <summary>
        ''' Get returns the vertical scroll bar's current value, which is the first visible position
        ''' rather than a row taken from the data source.
        ''' </summary>
        Public Property marsDataGridCurrentRow() As Int32
            Get
                Return (Me.VertScrollBar.Value)
            End Get
            Set(ByVal Value As Int32)
                ' Setting the property sends the grid a made-up large-increment scroll event
                ' carrying the given value, so it scrolls as if the user had moved the bar.
                ' Callers pass 999999, a position past any row count here; the grid does not clamp
                ' it, so it is held to the newest row and to the bar's last position, which shows
                ' the newest rows.
                Dim lastRow As Int32 = -1
                If Not Me.DataSource Is Nothing AndAlso Not Me.BindingContext Is Nothing Then
                    ' BindingContext indexed by the data source and member returns the grid's
                    ' CurrencyManager, whose Count is the number of rows in the bound table: 50
                    ' rows give lastRow = 49.
                    lastRow = Me.BindingContext(Me.DataSource, Me.DataMember).Count - 1
                End If
                ' Worked example: with 50 rows, a scroll bar Maximum of 49 and a LargeChange of
                ' 10, the value becomes min(999999, min(49, 40)) = 40, so rows 40 to 49 fill the
                ' view. With no rows, or no data source or binding context, lastRow stays -1 and
                ' Math.Max turns the value into 0.
                Value = Math.Max(0, Math.Min(Value, Math.Min(lastRow, Me.VertScrollBar.Maximum - Me.VertScrollBar.LargeChange + 1)))
                ' The event type only labels the scroll; the grid takes its new position from the
                ' value passed, so the clamped value sets where it stops.
                GridVScrolled(Me, New System.Windows.Forms.ScrollEventArgs(ScrollEventType.LargeIncrement, Value))
            End Set
        End Property
    End Class
End Namespace
