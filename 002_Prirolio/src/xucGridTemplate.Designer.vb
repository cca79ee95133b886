<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class xucGridTemplate
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New ComponentModel.Container()
        Dim SelectQuery1 As DevExpress.DataAccess.Sql.SelectQuery = New DevExpress.DataAccess.Sql.SelectQuery()
        Dim Column1 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression1 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Table1 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim Column2 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression2 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column3 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression3 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column4 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression4 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column5 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression5 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column6 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression6 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column7 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression7 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column8 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression8 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column9 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression9 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column10 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression10 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column11 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression11 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column12 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression12 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column13 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression13 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column14 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression14 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column15 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression15 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column16 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression16 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column17 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression17 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column18 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression18 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column19 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression19 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column20 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression20 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column21 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression21 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column22 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression22 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column23 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression23 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column24 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression24 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column25 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression25 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column26 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression26 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column27 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression27 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column28 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression28 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column29 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression29 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column30 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression30 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column31 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression31 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column32 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression32 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column33 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression33 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column34 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression34 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column35 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression35 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column36 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression36 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column37 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression37 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column38 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression38 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column39 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression39 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column40 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression40 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column41 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression41 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column42 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression42 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column43 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression43 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column44 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression44 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column45 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression45 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column46 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression46 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column47 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression47 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column48 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression48 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column49 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression49 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column50 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression50 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column51 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression51 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column52 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression52 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column53 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression53 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column54 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression54 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column55 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression55 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column56 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression56 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column57 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression57 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column58 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression58 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column59 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression59 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column60 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression60 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column61 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression61 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(xucGridTemplate))
        Me.grcProPayItems = New DevExpress.XtraGrid.GridControl()
        Me.dgvPayItems = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.SqlDataSource1 = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        Me.colCmoCosMaId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosLibId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosMaSeq = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosMaDe = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosMaQ1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosMaQ1Um = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosMaQ2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosMaQ2Um = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosMaQ3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosMaQ3Um = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosQtyHr = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosQtyDay = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosQtyMH = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosMHQty = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosDay = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosResUp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosPlugUp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosPlug = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosQuoteUp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosQuote = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosSource = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosUp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosTot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosResTot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosResLab = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosResLabHr = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosLabCount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosResEqp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosEqpCount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosResMat = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosResSub = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosResOth = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosMaHr = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosMaNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosMaCal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRfqMaId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRfqCnId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCorMaId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPaySt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjPhaId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrByDa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoByDa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosAccId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCostPlugLabUp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCostPlugLabTot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCostPlugEqpUp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCostPlugEqpTot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCostPlugMatUp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCostPlugMatTot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCostPlugSubUp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCostPlugSubTot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCostPlugOthUp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCostPlugOthTot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCostQuoteMatUp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCostQuoteMatTot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCostQuoteSubUp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCostQuoteSubTot = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.grcProPayItems, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvPayItems, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grcProPayItems
        '
        Me.grcProPayItems.DataMember = "cmocosma"
        Me.grcProPayItems.DataSource = Me.SqlDataSource1
        Me.grcProPayItems.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcProPayItems.Location = New System.Drawing.Point(0, 0)
        Me.grcProPayItems.MainView = Me.dgvPayItems
        Me.grcProPayItems.Name = "grcProPayItems"
        Me.grcProPayItems.Size = New System.Drawing.Size(978, 618)
        Me.grcProPayItems.TabIndex = 1
        Me.grcProPayItems.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvPayItems})
        '
        'dgvPayItems
        '
        Me.dgvPayItems.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCmoCosMaId, Me.colCmoCosLibId, Me.colCmoCosMaSeq, Me.colCmoCosMaDe, Me.colCmoCosMaQ1, Me.colCmoCosMaQ1Um, Me.colCmoCosMaQ2, Me.colCmoCosMaQ2Um, Me.colCmoCosMaQ3, Me.colCmoCosMaQ3Um, Me.colCmoCosQtyHr, Me.colCmoCosQtyDay, Me.colCmoCosQtyMH, Me.colCmoCosMHQty, Me.colCmoCosDay, Me.colCmoCosResUp, Me.colCmoCosPlugUp, Me.colCmoCosPlug, Me.colCmoCosQuoteUp, Me.colCmoCosQuote, Me.colCmoCosSource, Me.colCmoCosUp, Me.colCmoCosTot, Me.colCmoCosResTot, Me.colCmoCosResLab, Me.colCmoCosResLabHr, Me.colCmoCosLabCount, Me.colCmoCosResEqp, Me.colCmoCosEqpCount, Me.colCmoCosResMat, Me.colCmoCosResSub, Me.colCmoCosResOth, Me.colCmoCosMaHr, Me.colCmoCosMaNo, Me.colCmoCosMaCal, Me.colRfqMaId, Me.colRfqCnId, Me.colPrjMaId, Me.colCorMaId, Me.colCmoPayId, Me.colCmoPaySt, Me.colPrjPhaId, Me.colAlvariaCrBy, Me.colAlvariaCrByDa, Me.colAlvariaMoBy, Me.colAlvariaMoByDa, Me.colCmoCosAccId, Me.colCmoCostPlugLabUp, Me.colCmoCostPlugLabTot, Me.colCmoCostPlugEqpUp, Me.colCmoCostPlugEqpTot, Me.colCmoCostPlugMatUp, Me.colCmoCostPlugMatTot, Me.colCmoCostPlugSubUp, Me.colCmoCostPlugSubTot, Me.colCmoCostPlugOthUp, Me.colCmoCostPlugOthTot, Me.colCmoCostQuoteMatUp, Me.colCmoCostQuoteMatTot, Me.colCmoCostQuoteSubUp, Me.colCmoCostQuoteSubTot})
        Me.dgvPayItems.GridControl = Me.grcProPayItems
        Me.dgvPayItems.Name = "dgvPayItems"
        Me.dgvPayItems.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.dgvPayItems.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.dgvPayItems.OptionsSelection.MultiSelect = True
        Me.dgvPayItems.OptionsView.ColumnAutoWidth = False
        Me.dgvPayItems.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Top
        Me.dgvPayItems.OptionsView.RowAutoHeight = True
        Me.dgvPayItems.OptionsView.ShowAutoFilterRow = True
        Me.dgvPayItems.OptionsView.ShowDetailButtons = False
        Me.dgvPayItems.OptionsView.ShowGroupPanel = False
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionName = "alvaria.dyndns.biz_seiprj_alvaria_Connection"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        ColumnExpression1.ColumnName = "CmoCosMaId"
        Table1.MetaSerializable = "<Meta X=""30"" Y=""30"" Width=""125"" Height=""1280"" />"
        Table1.Name = "cmocosma"
        ColumnExpression1.Table = Table1
        Column1.Expression = ColumnExpression1
        ColumnExpression2.ColumnName = "CmoCosLibId"
        ColumnExpression2.Table = Table1
        Column2.Expression = ColumnExpression2
        ColumnExpression3.ColumnName = "CmoCosMaSeq"
        ColumnExpression3.Table = Table1
        Column3.Expression = ColumnExpression3
        ColumnExpression4.ColumnName = "CmoCosMaDe"
        ColumnExpression4.Table = Table1
        Column4.Expression = ColumnExpression4
        ColumnExpression5.ColumnName = "CmoCosMaQ1"
        ColumnExpression5.Table = Table1
        Column5.Expression = ColumnExpression5
        ColumnExpression6.ColumnName = "CmoCosMaQ1Um"
        ColumnExpression6.Table = Table1
        Column6.Expression = ColumnExpression6
        ColumnExpression7.ColumnName = "CmoCosMaQ2"
        ColumnExpression7.Table = Table1
        Column7.Expression = ColumnExpression7
        ColumnExpression8.ColumnName = "CmoCosMaQ2Um"
        ColumnExpression8.Table = Table1
        Column8.Expression = ColumnExpression8
        ColumnExpression9.ColumnName = "CmoCosMaQ3"
        ColumnExpression9.Table = Table1
        Column9.Expression = ColumnExpression9
        ColumnExpression10.ColumnName = "CmoCosMaQ3Um"
        ColumnExpression10.Table = Table1
        Column10.Expression = ColumnExpression10
        ColumnExpression11.ColumnName = "CmoCosQtyHr"
        ColumnExpression11.Table = Table1
        Column11.Expression = ColumnExpression11
        ColumnExpression12.ColumnName = "CmoCosQtyDay"
        ColumnExpression12.Table = Table1
        Column12.Expression = ColumnExpression12
        ColumnExpression13.ColumnName = "CmoCosQtyMH"
        ColumnExpression13.Table = Table1
        Column13.Expression = ColumnExpression13
        ColumnExpression14.ColumnName = "CmoCosMHQty"
        ColumnExpression14.Table = Table1
        Column14.Expression = ColumnExpression14
        ColumnExpression15.ColumnName = "CmoCosDay"
        ColumnExpression15.Table = Table1
        Column15.Expression = ColumnExpression15
        ColumnExpression16.ColumnName = "CmoCosResUp"
        ColumnExpression16.Table = Table1
        Column16.Expression = ColumnExpression16
        ColumnExpression17.ColumnName = "CmoCosPlugUp"
        ColumnExpression17.Table = Table1
        Column17.Expression = ColumnExpression17
        ColumnExpression18.ColumnName = "CmoCosPlug"
        ColumnExpression18.Table = Table1
        Column18.Expression = ColumnExpression18
        ColumnExpression19.ColumnName = "CmoCosQuoteUp"
        ColumnExpression19.Table = Table1
        Column19.Expression = ColumnExpression19
        ColumnExpression20.ColumnName = "CmoCosQuote"
        ColumnExpression20.Table = Table1
        Column20.Expression = ColumnExpression20
        ColumnExpression21.ColumnName = "CmoCosSource"
        ColumnExpression21.Table = Table1
        Column21.Expression = ColumnExpression21
        ColumnExpression22.ColumnName = "CmoCosUp"
        ColumnExpression22.Table = Table1
        Column22.Expression = ColumnExpression22
        ColumnExpression23.ColumnName = "CmoCosTot"
        ColumnExpression23.Table = Table1
        Column23.Expression = ColumnExpression23
        ColumnExpression24.ColumnName = "CmoCosResTot"
        ColumnExpression24.Table = Table1
        Column24.Expression = ColumnExpression24
        ColumnExpression25.ColumnName = "CmoCosResLab"
        ColumnExpression25.Table = Table1
        Column25.Expression = ColumnExpression25
        ColumnExpression26.ColumnName = "CmoCosResLabHr"
        ColumnExpression26.Table = Table1
        Column26.Expression = ColumnExpression26
        ColumnExpression27.ColumnName = "CmoCosLabCount"
        ColumnExpression27.Table = Table1
        Column27.Expression = ColumnExpression27
        ColumnExpression28.ColumnName = "CmoCosResEqp"
        ColumnExpression28.Table = Table1
        Column28.Expression = ColumnExpression28
        ColumnExpression29.ColumnName = "CmoCosEqpCount"
        ColumnExpression29.Table = Table1
        Column29.Expression = ColumnExpression29
        ColumnExpression30.ColumnName = "CmoCosResMat"
        ColumnExpression30.Table = Table1
        Column30.Expression = ColumnExpression30
        ColumnExpression31.ColumnName = "CmoCosResSub"
        ColumnExpression31.Table = Table1
        Column31.Expression = ColumnExpression31
        ColumnExpression32.ColumnName = "CmoCosResOth"
        ColumnExpression32.Table = Table1
        Column32.Expression = ColumnExpression32
        ColumnExpression33.ColumnName = "CmoCosMaHr"
        ColumnExpression33.Table = Table1
        Column33.Expression = ColumnExpression33
        ColumnExpression34.ColumnName = "CmoCosMaNo"
        ColumnExpression34.Table = Table1
        Column34.Expression = ColumnExpression34
        ColumnExpression35.ColumnName = "CmoCosMaCal"
        ColumnExpression35.Table = Table1
        Column35.Expression = ColumnExpression35
        ColumnExpression36.ColumnName = "RfqMaId"
        ColumnExpression36.Table = Table1
        Column36.Expression = ColumnExpression36
        ColumnExpression37.ColumnName = "RfqCnId"
        ColumnExpression37.Table = Table1
        Column37.Expression = ColumnExpression37
        ColumnExpression38.ColumnName = "PrjMaId"
        ColumnExpression38.Table = Table1
        Column38.Expression = ColumnExpression38
        ColumnExpression39.ColumnName = "CorMaId"
        ColumnExpression39.Table = Table1
        Column39.Expression = ColumnExpression39
        ColumnExpression40.ColumnName = "CmoPayId"
        ColumnExpression40.Table = Table1
        Column40.Expression = ColumnExpression40
        ColumnExpression41.ColumnName = "CmoPaySt"
        ColumnExpression41.Table = Table1
        Column41.Expression = ColumnExpression41
        ColumnExpression42.ColumnName = "PrjPhaId"
        ColumnExpression42.Table = Table1
        Column42.Expression = ColumnExpression42
        ColumnExpression43.ColumnName = "AlvariaCrBy"
        ColumnExpression43.Table = Table1
        Column43.Expression = ColumnExpression43
        ColumnExpression44.ColumnName = "AlvariaCrByDa"
        ColumnExpression44.Table = Table1
        Column44.Expression = ColumnExpression44
        ColumnExpression45.ColumnName = "AlvariaMoBy"
        ColumnExpression45.Table = Table1
        Column45.Expression = ColumnExpression45
        ColumnExpression46.ColumnName = "AlvariaMoByDa"
        ColumnExpression46.Table = Table1
        Column46.Expression = ColumnExpression46
        ColumnExpression47.ColumnName = "CmoCosAccId"
        ColumnExpression47.Table = Table1
        Column47.Expression = ColumnExpression47
        ColumnExpression48.ColumnName = "CmoCostPlugLabUp"
        ColumnExpression48.Table = Table1
        Column48.Expression = ColumnExpression48
        ColumnExpression49.ColumnName = "CmoCostPlugLabTot"
        ColumnExpression49.Table = Table1
        Column49.Expression = ColumnExpression49
        ColumnExpression50.ColumnName = "CmoCostPlugEqpUp"
        ColumnExpression50.Table = Table1
        Column50.Expression = ColumnExpression50
        ColumnExpression51.ColumnName = "CmoCostPlugEqpTot"
        ColumnExpression51.Table = Table1
        Column51.Expression = ColumnExpression51
        ColumnExpression52.ColumnName = "CmoCostPlugMatUp"
        ColumnExpression52.Table = Table1
        Column52.Expression = ColumnExpression52
        ColumnExpression53.ColumnName = "CmoCostPlugMatTot"
        ColumnExpression53.Table = Table1
        Column53.Expression = ColumnExpression53
        ColumnExpression54.ColumnName = "CmoCostPlugSubUp"
        ColumnExpression54.Table = Table1
        Column54.Expression = ColumnExpression54
        ColumnExpression55.ColumnName = "CmoCostPlugSubTot"
        ColumnExpression55.Table = Table1
        Column55.Expression = ColumnExpression55
        ColumnExpression56.ColumnName = "CmoCostPlugOthUp"
        ColumnExpression56.Table = Table1
        Column56.Expression = ColumnExpression56
        ColumnExpression57.ColumnName = "CmoCostPlugOthTot"
        ColumnExpression57.Table = Table1
        Column57.Expression = ColumnExpression57
        ColumnExpression58.ColumnName = "CmoCostQuoteMatUp"
        ColumnExpression58.Table = Table1
        Column58.Expression = ColumnExpression58
        ColumnExpression59.ColumnName = "CmoCostQuoteMatTot"
        ColumnExpression59.Table = Table1
        Column59.Expression = ColumnExpression59
        ColumnExpression60.ColumnName = "CmoCostQuoteSubUp"
        ColumnExpression60.Table = Table1
        Column60.Expression = ColumnExpression60
        ColumnExpression61.ColumnName = "CmoCostQuoteSubTot"
        ColumnExpression61.Table = Table1
        Column61.Expression = ColumnExpression61
        SelectQuery1.Columns.Add(Column1)
        SelectQuery1.Columns.Add(Column2)
        SelectQuery1.Columns.Add(Column3)
        SelectQuery1.Columns.Add(Column4)
        SelectQuery1.Columns.Add(Column5)
        SelectQuery1.Columns.Add(Column6)
        SelectQuery1.Columns.Add(Column7)
        SelectQuery1.Columns.Add(Column8)
        SelectQuery1.Columns.Add(Column9)
        SelectQuery1.Columns.Add(Column10)
        SelectQuery1.Columns.Add(Column11)
        SelectQuery1.Columns.Add(Column12)
        SelectQuery1.Columns.Add(Column13)
        SelectQuery1.Columns.Add(Column14)
        SelectQuery1.Columns.Add(Column15)
        SelectQuery1.Columns.Add(Column16)
        SelectQuery1.Columns.Add(Column17)
        SelectQuery1.Columns.Add(Column18)
        SelectQuery1.Columns.Add(Column19)
        SelectQuery1.Columns.Add(Column20)
        SelectQuery1.Columns.Add(Column21)
        SelectQuery1.Columns.Add(Column22)
        SelectQuery1.Columns.Add(Column23)
        SelectQuery1.Columns.Add(Column24)
        SelectQuery1.Columns.Add(Column25)
        SelectQuery1.Columns.Add(Column26)
        SelectQuery1.Columns.Add(Column27)
        SelectQuery1.Columns.Add(Column28)
        SelectQuery1.Columns.Add(Column29)
        SelectQuery1.Columns.Add(Column30)
        SelectQuery1.Columns.Add(Column31)
        SelectQuery1.Columns.Add(Column32)
        SelectQuery1.Columns.Add(Column33)
        SelectQuery1.Columns.Add(Column34)
        SelectQuery1.Columns.Add(Column35)
        SelectQuery1.Columns.Add(Column36)
        SelectQuery1.Columns.Add(Column37)
        SelectQuery1.Columns.Add(Column38)
        SelectQuery1.Columns.Add(Column39)
        SelectQuery1.Columns.Add(Column40)
        SelectQuery1.Columns.Add(Column41)
        SelectQuery1.Columns.Add(Column42)
        SelectQuery1.Columns.Add(Column43)
        SelectQuery1.Columns.Add(Column44)
        SelectQuery1.Columns.Add(Column45)
        SelectQuery1.Columns.Add(Column46)
        SelectQuery1.Columns.Add(Column47)
        SelectQuery1.Columns.Add(Column48)
        SelectQuery1.Columns.Add(Column49)
        SelectQuery1.Columns.Add(Column50)
        SelectQuery1.Columns.Add(Column51)
        SelectQuery1.Columns.Add(Column52)
        SelectQuery1.Columns.Add(Column53)
        SelectQuery1.Columns.Add(Column54)
        SelectQuery1.Columns.Add(Column55)
        SelectQuery1.Columns.Add(Column56)
        SelectQuery1.Columns.Add(Column57)
        SelectQuery1.Columns.Add(Column58)
        SelectQuery1.Columns.Add(Column59)
        SelectQuery1.Columns.Add(Column60)
        SelectQuery1.Columns.Add(Column61)
        SelectQuery1.Name = "cmocosma"
        SelectQuery1.Tables.Add(Table1)
        Me.SqlDataSource1.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {SelectQuery1})
        Me.SqlDataSource1.ResultSchemaSerializable = resources.GetString("SqlDataSource1.ResultSchemaSerializable")
        '
        'colCmoCosMaId
        '
        Me.colCmoCosMaId.FieldName = "CmoCosMaId"
        Me.colCmoCosMaId.Name = "colCmoCosMaId"
        Me.colCmoCosMaId.Visible = True
        Me.colCmoCosMaId.VisibleIndex = 0
        '
        'colCmoCosLibId
        '
        Me.colCmoCosLibId.FieldName = "CmoCosLibId"
        Me.colCmoCosLibId.Name = "colCmoCosLibId"
        Me.colCmoCosLibId.Visible = True
        Me.colCmoCosLibId.VisibleIndex = 1
        '
        'colCmoCosMaSeq
        '
        Me.colCmoCosMaSeq.FieldName = "CmoCosMaSeq"
        Me.colCmoCosMaSeq.Name = "colCmoCosMaSeq"
        Me.colCmoCosMaSeq.Visible = True
        Me.colCmoCosMaSeq.VisibleIndex = 2
        '
        'colCmoCosMaDe
        '
        Me.colCmoCosMaDe.FieldName = "CmoCosMaDe"
        Me.colCmoCosMaDe.Name = "colCmoCosMaDe"
        Me.colCmoCosMaDe.Visible = True
        Me.colCmoCosMaDe.VisibleIndex = 3
        '
        'colCmoCosMaQ1
        '
        Me.colCmoCosMaQ1.FieldName = "CmoCosMaQ1"
        Me.colCmoCosMaQ1.Name = "colCmoCosMaQ1"
        Me.colCmoCosMaQ1.Visible = True
        Me.colCmoCosMaQ1.VisibleIndex = 4
        '
        'colCmoCosMaQ1Um
        '
        Me.colCmoCosMaQ1Um.FieldName = "CmoCosMaQ1Um"
        Me.colCmoCosMaQ1Um.Name = "colCmoCosMaQ1Um"
        Me.colCmoCosMaQ1Um.Visible = True
        Me.colCmoCosMaQ1Um.VisibleIndex = 5
        '
        'colCmoCosMaQ2
        '
        Me.colCmoCosMaQ2.FieldName = "CmoCosMaQ2"
        Me.colCmoCosMaQ2.Name = "colCmoCosMaQ2"
        Me.colCmoCosMaQ2.Visible = True
        Me.colCmoCosMaQ2.VisibleIndex = 6
        '
        'colCmoCosMaQ2Um
        '
        Me.colCmoCosMaQ2Um.FieldName = "CmoCosMaQ2Um"
        Me.colCmoCosMaQ2Um.Name = "colCmoCosMaQ2Um"
        Me.colCmoCosMaQ2Um.Visible = True
        Me.colCmoCosMaQ2Um.VisibleIndex = 7
        '
        'colCmoCosMaQ3
        '
        Me.colCmoCosMaQ3.FieldName = "CmoCosMaQ3"
        Me.colCmoCosMaQ3.Name = "colCmoCosMaQ3"
        Me.colCmoCosMaQ3.Visible = True
        Me.colCmoCosMaQ3.VisibleIndex = 8
        '
        'colCmoCosMaQ3Um
        '
        Me.colCmoCosMaQ3Um.FieldName = "CmoCosMaQ3Um"
        Me.colCmoCosMaQ3Um.Name = "colCmoCosMaQ3Um"
        Me.colCmoCosMaQ3Um.Visible = True
        Me.colCmoCosMaQ3Um.VisibleIndex = 9
        '
        'colCmoCosQtyHr
        '
        Me.colCmoCosQtyHr.FieldName = "CmoCosQtyHr"
        Me.colCmoCosQtyHr.Name = "colCmoCosQtyHr"
        Me.colCmoCosQtyHr.Visible = True
        Me.colCmoCosQtyHr.VisibleIndex = 10
        '
        'colCmoCosQtyDay
        '
        Me.colCmoCosQtyDay.FieldName = "CmoCosQtyDay"
        Me.colCmoCosQtyDay.Name = "colCmoCosQtyDay"
        Me.colCmoCosQtyDay.Visible = True
        Me.colCmoCosQtyDay.VisibleIndex = 11
        '
        'colCmoCosQtyMH
        '
        Me.colCmoCosQtyMH.FieldName = "CmoCosQtyMH"
        Me.colCmoCosQtyMH.Name = "colCmoCosQtyMH"
        Me.colCmoCosQtyMH.Visible = True
        Me.colCmoCosQtyMH.VisibleIndex = 12
        '
        'colCmoCosMHQty
        '
        Me.colCmoCosMHQty.FieldName = "CmoCosMHQty"
        Me.colCmoCosMHQty.Name = "colCmoCosMHQty"
        Me.colCmoCosMHQty.Visible = True
        Me.colCmoCosMHQty.VisibleIndex = 13
        '
        'colCmoCosDay
        '
        Me.colCmoCosDay.FieldName = "CmoCosDay"
        Me.colCmoCosDay.Name = "colCmoCosDay"
        Me.colCmoCosDay.Visible = True
        Me.colCmoCosDay.VisibleIndex = 14
        '
        'colCmoCosResUp
        '
        Me.colCmoCosResUp.FieldName = "CmoCosResUp"
        Me.colCmoCosResUp.Name = "colCmoCosResUp"
        Me.colCmoCosResUp.Visible = True
        Me.colCmoCosResUp.VisibleIndex = 15
        '
        'colCmoCosPlugUp
        '
        Me.colCmoCosPlugUp.FieldName = "CmoCosPlugUp"
        Me.colCmoCosPlugUp.Name = "colCmoCosPlugUp"
        Me.colCmoCosPlugUp.Visible = True
        Me.colCmoCosPlugUp.VisibleIndex = 16
        '
        'colCmoCosPlug
        '
        Me.colCmoCosPlug.FieldName = "CmoCosPlug"
        Me.colCmoCosPlug.Name = "colCmoCosPlug"
        Me.colCmoCosPlug.Visible = True
        Me.colCmoCosPlug.VisibleIndex = 17
        '
        'colCmoCosQuoteUp
        '
        Me.colCmoCosQuoteUp.FieldName = "CmoCosQuoteUp"
        Me.colCmoCosQuoteUp.Name = "colCmoCosQuoteUp"
        Me.colCmoCosQuoteUp.Visible = True
        Me.colCmoCosQuoteUp.VisibleIndex = 18
        '
        'colCmoCosQuote
        '
        Me.colCmoCosQuote.FieldName = "CmoCosQuote"
        Me.colCmoCosQuote.Name = "colCmoCosQuote"
        Me.colCmoCosQuote.Visible = True
        Me.colCmoCosQuote.VisibleIndex = 19
        '
        'colCmoCosSource
        '
        Me.colCmoCosSource.FieldName = "CmoCosSource"
        Me.colCmoCosSource.Name = "colCmoCosSource"
        Me.colCmoCosSource.Visible = True
        Me.colCmoCosSource.VisibleIndex = 20
        '
        'colCmoCosUp
        '
        Me.colCmoCosUp.FieldName = "CmoCosUp"
        Me.colCmoCosUp.Name = "colCmoCosUp"
        Me.colCmoCosUp.Visible = True
        Me.colCmoCosUp.VisibleIndex = 21
        '
        'colCmoCosTot
        '
        Me.colCmoCosTot.FieldName = "CmoCosTot"
        Me.colCmoCosTot.Name = "colCmoCosTot"
        Me.colCmoCosTot.Visible = True
        Me.colCmoCosTot.VisibleIndex = 22
        '
        'colCmoCosResTot
        '
        Me.colCmoCosResTot.FieldName = "CmoCosResTot"
        Me.colCmoCosResTot.Name = "colCmoCosResTot"
        Me.colCmoCosResTot.Visible = True
        Me.colCmoCosResTot.VisibleIndex = 23
        '
        'colCmoCosResLab
        '
        Me.colCmoCosResLab.FieldName = "CmoCosResLab"
        Me.colCmoCosResLab.Name = "colCmoCosResLab"
        Me.colCmoCosResLab.Visible = True
        Me.colCmoCosResLab.VisibleIndex = 24
        '
        'colCmoCosResLabHr
        '
        Me.colCmoCosResLabHr.FieldName = "CmoCosResLabHr"
        Me.colCmoCosResLabHr.Name = "colCmoCosResLabHr"
        Me.colCmoCosResLabHr.Visible = True
        Me.colCmoCosResLabHr.VisibleIndex = 25
        '
        'colCmoCosLabCount
        '
        Me.colCmoCosLabCount.FieldName = "CmoCosLabCount"
        Me.colCmoCosLabCount.Name = "colCmoCosLabCount"
        Me.colCmoCosLabCount.Visible = True
        Me.colCmoCosLabCount.VisibleIndex = 26
        '
        'colCmoCosResEqp
        '
        Me.colCmoCosResEqp.FieldName = "CmoCosResEqp"
        Me.colCmoCosResEqp.Name = "colCmoCosResEqp"
        Me.colCmoCosResEqp.Visible = True
        Me.colCmoCosResEqp.VisibleIndex = 27
        '
        'colCmoCosEqpCount
        '
        Me.colCmoCosEqpCount.FieldName = "CmoCosEqpCount"
        Me.colCmoCosEqpCount.Name = "colCmoCosEqpCount"
        Me.colCmoCosEqpCount.Visible = True
        Me.colCmoCosEqpCount.VisibleIndex = 28
        '
        'colCmoCosResMat
        '
        Me.colCmoCosResMat.FieldName = "CmoCosResMat"
        Me.colCmoCosResMat.Name = "colCmoCosResMat"
        Me.colCmoCosResMat.Visible = True
        Me.colCmoCosResMat.VisibleIndex = 29
        '
        'colCmoCosResSub
        '
        Me.colCmoCosResSub.FieldName = "CmoCosResSub"
        Me.colCmoCosResSub.Name = "colCmoCosResSub"
        Me.colCmoCosResSub.Visible = True
        Me.colCmoCosResSub.VisibleIndex = 30
        '
        'colCmoCosResOth
        '
        Me.colCmoCosResOth.FieldName = "CmoCosResOth"
        Me.colCmoCosResOth.Name = "colCmoCosResOth"
        Me.colCmoCosResOth.Visible = True
        Me.colCmoCosResOth.VisibleIndex = 31
        '
        'colCmoCosMaHr
        '
        Me.colCmoCosMaHr.FieldName = "CmoCosMaHr"
        Me.colCmoCosMaHr.Name = "colCmoCosMaHr"
        Me.colCmoCosMaHr.Visible = True
        Me.colCmoCosMaHr.VisibleIndex = 32
        '
        'colCmoCosMaNo
        '
        Me.colCmoCosMaNo.FieldName = "CmoCosMaNo"
        Me.colCmoCosMaNo.Name = "colCmoCosMaNo"
        Me.colCmoCosMaNo.Visible = True
        Me.colCmoCosMaNo.VisibleIndex = 33
        '
        'colCmoCosMaCal
        '
        Me.colCmoCosMaCal.FieldName = "CmoCosMaCal"
        Me.colCmoCosMaCal.Name = "colCmoCosMaCal"
        Me.colCmoCosMaCal.Visible = True
        Me.colCmoCosMaCal.VisibleIndex = 34
        '
        'colRfqMaId
        '
        Me.colRfqMaId.FieldName = "RfqMaId"
        Me.colRfqMaId.Name = "colRfqMaId"
        Me.colRfqMaId.Visible = True
        Me.colRfqMaId.VisibleIndex = 35
        '
        'colRfqCnId
        '
        Me.colRfqCnId.FieldName = "RfqCnId"
        Me.colRfqCnId.Name = "colRfqCnId"
        Me.colRfqCnId.Visible = True
        Me.colRfqCnId.VisibleIndex = 36
        '
        'colPrjMaId
        '
        Me.colPrjMaId.FieldName = "PrjMaId"
        Me.colPrjMaId.Name = "colPrjMaId"
        Me.colPrjMaId.Visible = True
        Me.colPrjMaId.VisibleIndex = 37
        '
        'colCorMaId
        '
        Me.colCorMaId.FieldName = "CorMaId"
        Me.colCorMaId.Name = "colCorMaId"
        Me.colCorMaId.Visible = True
        Me.colCorMaId.VisibleIndex = 38
        '
        'colCmoPayId
        '
        Me.colCmoPayId.FieldName = "CmoPayId"
        Me.colCmoPayId.Name = "colCmoPayId"
        Me.colCmoPayId.Visible = True
        Me.colCmoPayId.VisibleIndex = 39
        '
        'colCmoPaySt
        '
        Me.colCmoPaySt.FieldName = "CmoPaySt"
        Me.colCmoPaySt.Name = "colCmoPaySt"
        Me.colCmoPaySt.Visible = True
        Me.colCmoPaySt.VisibleIndex = 40
        '
        'colPrjPhaId
        '
        Me.colPrjPhaId.FieldName = "PrjPhaId"
        Me.colPrjPhaId.Name = "colPrjPhaId"
        Me.colPrjPhaId.Visible = True
        Me.colPrjPhaId.VisibleIndex = 41
        '
        'colAlvariaCrBy
        '
        Me.colAlvariaCrBy.FieldName = "AlvariaCrBy"
        Me.colAlvariaCrBy.Name = "colAlvariaCrBy"
        Me.colAlvariaCrBy.Visible = True
        Me.colAlvariaCrBy.VisibleIndex = 42
        '
        'colAlvariaCrByDa
        '
        Me.colAlvariaCrByDa.FieldName = "AlvariaCrByDa"
        Me.colAlvariaCrByDa.Name = "colAlvariaCrByDa"
        Me.colAlvariaCrByDa.Visible = True
        Me.colAlvariaCrByDa.VisibleIndex = 43
        '
        'colAlvariaMoBy
        '
        Me.colAlvariaMoBy.FieldName = "AlvariaMoBy"
        Me.colAlvariaMoBy.Name = "colAlvariaMoBy"
        Me.colAlvariaMoBy.Visible = True
        Me.colAlvariaMoBy.VisibleIndex = 44
        '
        'colAlvariaMoByDa
        '
        Me.colAlvariaMoByDa.FieldName = "AlvariaMoByDa"
        Me.colAlvariaMoByDa.Name = "colAlvariaMoByDa"
        Me.colAlvariaMoByDa.Visible = True
        Me.colAlvariaMoByDa.VisibleIndex = 45
        '
        'colCmoCosAccId
        '
        Me.colCmoCosAccId.FieldName = "CmoCosAccId"
        Me.colCmoCosAccId.Name = "colCmoCosAccId"
        Me.colCmoCosAccId.Visible = True
        Me.colCmoCosAccId.VisibleIndex = 46
        '
        'colCmoCostPlugLabUp
        '
        Me.colCmoCostPlugLabUp.FieldName = "CmoCostPlugLabUp"
        Me.colCmoCostPlugLabUp.Name = "colCmoCostPlugLabUp"
        Me.colCmoCostPlugLabUp.Visible = True
        Me.colCmoCostPlugLabUp.VisibleIndex = 47
        '
        'colCmoCostPlugLabTot
        '
        Me.colCmoCostPlugLabTot.FieldName = "CmoCostPlugLabTot"
        Me.colCmoCostPlugLabTot.Name = "colCmoCostPlugLabTot"
        Me.colCmoCostPlugLabTot.Visible = True
        Me.colCmoCostPlugLabTot.VisibleIndex = 48
        '
        'colCmoCostPlugEqpUp
        '
        Me.colCmoCostPlugEqpUp.FieldName = "CmoCostPlugEqpUp"
        Me.colCmoCostPlugEqpUp.Name = "colCmoCostPlugEqpUp"
        Me.colCmoCostPlugEqpUp.Visible = True
        Me.colCmoCostPlugEqpUp.VisibleIndex = 49
        '
        'colCmoCostPlugEqpTot
        '
        Me.colCmoCostPlugEqpTot.FieldName = "CmoCostPlugEqpTot"
        Me.colCmoCostPlugEqpTot.Name = "colCmoCostPlugEqpTot"
        Me.colCmoCostPlugEqpTot.Visible = True
        Me.colCmoCostPlugEqpTot.VisibleIndex = 50
        '
        'colCmoCostPlugMatUp
        '
        Me.colCmoCostPlugMatUp.FieldName = "CmoCostPlugMatUp"
        Me.colCmoCostPlugMatUp.Name = "colCmoCostPlugMatUp"
        Me.colCmoCostPlugMatUp.Visible = True
        Me.colCmoCostPlugMatUp.VisibleIndex = 51
        '
        'colCmoCostPlugMatTot
        '
        Me.colCmoCostPlugMatTot.FieldName = "CmoCostPlugMatTot"
        Me.colCmoCostPlugMatTot.Name = "colCmoCostPlugMatTot"
        Me.colCmoCostPlugMatTot.Visible = True
        Me.colCmoCostPlugMatTot.VisibleIndex = 52
        '
        'colCmoCostPlugSubUp
        '
        Me.colCmoCostPlugSubUp.FieldName = "CmoCostPlugSubUp"
        Me.colCmoCostPlugSubUp.Name = "colCmoCostPlugSubUp"
        Me.colCmoCostPlugSubUp.Visible = True
        Me.colCmoCostPlugSubUp.VisibleIndex = 53
        '
        'colCmoCostPlugSubTot
        '
        Me.colCmoCostPlugSubTot.FieldName = "CmoCostPlugSubTot"
        Me.colCmoCostPlugSubTot.Name = "colCmoCostPlugSubTot"
        Me.colCmoCostPlugSubTot.Visible = True
        Me.colCmoCostPlugSubTot.VisibleIndex = 54
        '
        'colCmoCostPlugOthUp
        '
        Me.colCmoCostPlugOthUp.FieldName = "CmoCostPlugOthUp"
        Me.colCmoCostPlugOthUp.Name = "colCmoCostPlugOthUp"
        Me.colCmoCostPlugOthUp.Visible = True
        Me.colCmoCostPlugOthUp.VisibleIndex = 55
        '
        'colCmoCostPlugOthTot
        '
        Me.colCmoCostPlugOthTot.FieldName = "CmoCostPlugOthTot"
        Me.colCmoCostPlugOthTot.Name = "colCmoCostPlugOthTot"
        Me.colCmoCostPlugOthTot.Visible = True
        Me.colCmoCostPlugOthTot.VisibleIndex = 56
        '
        'colCmoCostQuoteMatUp
        '
        Me.colCmoCostQuoteMatUp.FieldName = "CmoCostQuoteMatUp"
        Me.colCmoCostQuoteMatUp.Name = "colCmoCostQuoteMatUp"
        Me.colCmoCostQuoteMatUp.Visible = True
        Me.colCmoCostQuoteMatUp.VisibleIndex = 57
        '
        'colCmoCostQuoteMatTot
        '
        Me.colCmoCostQuoteMatTot.FieldName = "CmoCostQuoteMatTot"
        Me.colCmoCostQuoteMatTot.Name = "colCmoCostQuoteMatTot"
        Me.colCmoCostQuoteMatTot.Visible = True
        Me.colCmoCostQuoteMatTot.VisibleIndex = 58
        '
        'colCmoCostQuoteSubUp
        '
        Me.colCmoCostQuoteSubUp.FieldName = "CmoCostQuoteSubUp"
        Me.colCmoCostQuoteSubUp.Name = "colCmoCostQuoteSubUp"
        Me.colCmoCostQuoteSubUp.Visible = True
        Me.colCmoCostQuoteSubUp.VisibleIndex = 59
        '
        'colCmoCostQuoteSubTot
        '
        Me.colCmoCostQuoteSubTot.FieldName = "CmoCostQuoteSubTot"
        Me.colCmoCostQuoteSubTot.Name = "colCmoCostQuoteSubTot"
        Me.colCmoCostQuoteSubTot.Visible = True
        Me.colCmoCostQuoteSubTot.VisibleIndex = 60
        '
        'xucGridTemplate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.grcProPayItems)
        Me.Name = "xucGridTemplate"
        Me.Size = New System.Drawing.Size(978, 618)
        CType(Me.grcProPayItems, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvPayItems, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grcProPayItems As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvPayItems As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents SqlDataSource1 As DevExpress.DataAccess.Sql.SqlDataSource
    Friend WithEvents colCmoCosMaId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosLibId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosMaSeq As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosMaDe As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosMaQ1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosMaQ1Um As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosMaQ2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosMaQ2Um As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosMaQ3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosMaQ3Um As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosQtyHr As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosQtyDay As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosQtyMH As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosMHQty As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosDay As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosResUp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosPlugUp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosPlug As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosQuoteUp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosQuote As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosSource As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosUp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosTot As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosResTot As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosResLab As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosResLabHr As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosLabCount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosResEqp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosEqpCount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosResMat As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosResSub As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosResOth As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosMaHr As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosMaNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosMaCal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRfqMaId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRfqCnId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCorMaId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPaySt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjPhaId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrByDa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoByDa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosAccId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCostPlugLabUp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCostPlugLabTot As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCostPlugEqpUp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCostPlugEqpTot As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCostPlugMatUp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCostPlugMatTot As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCostPlugSubUp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCostPlugSubTot As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCostPlugOthUp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCostPlugOthTot As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCostQuoteMatUp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCostQuoteMatTot As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCostQuoteSubUp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCostQuoteSubTot As DevExpress.XtraGrid.Columns.GridColumn

End Class
