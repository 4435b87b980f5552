' The main window of a graphing program. It builds its menus, tool strip, picture box and status
' strip, records itself in a shared list of open windows, and sends menu and tool commands either
' to secondary forms or to changes in the current graph. The current graph is held in shared
' variables such as gStyleVal, gBarStyleVal, CurDetails, Records and the legend managers.
' frmMain_CreateNewGraph and OpenFile replace these wholesale, and the dialogs edit them in place.
' After a change a handler calls RedrawGraph, which updates the title and status text and
' invalidates the picture box; the picture box's Paint event then runs DrawGraph, which picks
' DrawLines, DrawBars or DrawPie by the graph's kind.
Imports System.Drawing.Printing

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared by every MainForm: each constructor adds a WeakReference to itself, so the list can
    ''' reach the open main windows without keeping a closed one alive.
    ''' </summary>
    Friend Shared _openWindows As List(Of WeakReference)

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' WithEvents is what lets the Handles clauses below attach to these controls; assigning a new
    ''' control to one of these fields moves its handlers to the new control.
    ''' </summary>
    Friend WithEvents _refreshTimer As System.Windows.Forms.Timer
    Friend WithEvents _editValueMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _addEditTextMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _changeColourMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _menuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents _statusToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents _lineCountLabel As System.Windows.Forms.Label
    Friend WithEvents _fileMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _newMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _openMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _fileMenuSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents _saveMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _saveAsMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _saveSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents _printMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _printPreviewMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _printSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents _exitMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _editMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _copyMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _pasteMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _pasteSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents _toolsMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _helpMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _contentsMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _indexMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _searchMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _helpSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents _tipsMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _addItemsToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents _toolButtonEight As System.Windows.Forms.ToolStripButton
    Friend WithEvents _toolButtonNine As System.Windows.Forms.ToolStripButton
    Friend WithEvents _gunSightTimer As System.Windows.Forms.Timer
    Friend WithEvents _viewMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _legendMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _recentFile1MenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _pageSetupMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _statusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents _pageSetupStatusLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents _jpgMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _bmpMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _pngMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _emfMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _mainToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents _newToolButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents _openToolButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents _saveToolButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents _printToolButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents _toolSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents _copyToolButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents _toolSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents _helpToolButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents _toolSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents _toolSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents _toolSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents _showLinePointsMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _panel As System.Windows.Forms.Panel
    Friend WithEvents _recentFilesSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents _recentFile0MenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _recentFile2MenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _recentFile3MenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _showRegionsMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _printDialog As System.Windows.Forms.PrintDialog
    Friend WithEvents _pageSetupDialog As System.Windows.Forms.PageSetupDialog
    Friend WithEvents _printPreviewToolButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents _printPreviewSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents _graphSizeMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _graphOptionsMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _graphOptionsSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents _printPreviewDialog As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents _markerMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _addMarkerMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _graphSelector As System.Windows.Forms.ComboBox
    Friend WithEvents _setValuesRangeMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _focusGraphSelectorMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _barOrSliceBorderMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _borderMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _borderSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents _clipboardModeStatusLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents _extraMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _extraMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _lineGraphMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _nextLineMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _richTextBox As System.Windows.Forms.RichTextBox
    Friend WithEvents _changeCheckTimer As System.Windows.Forms.Timer
    Friend WithEvents _optionsMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _nextGraphMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _prevGraphMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _fileSavedStatusLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents _addEntryMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _addItemsToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents _toolButtonTwelve As System.Windows.Forms.ToolStripButton
    Friend WithEvents _toolButtonEleven As System.Windows.Forms.ToolStripButton
    Friend WithEvents _toolSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents _toolButtonThirteen As System.Windows.Forms.ToolStripButton
    Friend WithEvents _toolSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents _maximiseGraphAreaMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _toolSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents _buttonMessageLabel As System.Windows.Forms.Label
    Friend WithEvents _closeMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _showLegendDialogMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _moveLeftMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _moveRightMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _moveUpMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _moveDownMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _moveLeftLargeMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _moveRightLargeMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _moveUpLargeMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _moveDownLargeMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _enlargeLargeMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _shrinkLargeMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _extraMenuItem12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _extraMenuItem11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _extraMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _extraMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _extraMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _lassoToolButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents _toolSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents _mouseUpMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _extraMenuItem13 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _lineManagerMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _lineDetailsMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _showRegionsSecondMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _makerMacrosMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _extraMenuItem14 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _lineManagerToolButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents _toolSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents _deleteToolButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents _toolSeparator16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents _toolSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents _magnifyToolButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents _zoomComboBox As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents _maximiseZoomToolButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents _measurementUnitsComboBox As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents _toolLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents _saveProgressBar As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents _notificationStatusLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents _trialGmeStandardMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _markerOrLabelContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents _fontMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _gridLinesMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _formatPainterMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _textAngleMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _anchorMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _labelOrMarkerSquareMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _notchMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _allMarkersMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _allMarkersToolMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _allLeftMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _rightMarkersMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _leftMarkersMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _topMarkersMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _allLabelsMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _allAnchorMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _allFloatMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _allMarkersAllFloatMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _allMarkersAndLabelsMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _pieAllMarkersMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _editDetailsContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents _axisLinesMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _averageLineMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _pieSizeMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _barPieBorderMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _shadingMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _undoToolButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents _extraMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _extraMenuItem15 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _undoTimer As System.Windows.Forms.Timer
    Friend WithEvents _redoToolButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents _markerMacroToolButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents _newGraphToolButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents _saveGraphToolButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents _graphStyleDropDownButton As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents _toolSeparator21 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents _gridButtonSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents _gridToolButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents _gridLinesOptionMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _addMarkersMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _barSliceColourShadingMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _toolSeparator18 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents _canvasLeftOrCentreMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _gmeStdMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _onBrickMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _currentRecordDropDownButton As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents _recordToolLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents _viewCurrentDataMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _barGraphMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _lineGraphAltMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _pieGraphMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _seriesBarGraphMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _stackBarGraphMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _areaGraphMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _toolSeparator22 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents _axisLineLocationButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents _linBarPieDetailsButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents _toolSeparator23 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents _alignLabelMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _centerToMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _horizontalCentreAxisMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _horizontalCentreCanvasMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _verticalMiddleMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _verticalCentreAxisMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _verticalCentreCanvasMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _webSiteMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _shadowsToolButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents _shadowToolButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents _toolSeparator24 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents _extraMenuItem16 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _importDataToolButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents _convertNegativeSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents _convertNegativeMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _trialGmeStdItem As System.Windows.Forms.ToolStripMenuItem

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    Friend WithEvents _graphPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents _mainImageList As System.Windows.Forms.ImageList
    Friend WithEvents _openFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents _saveFileDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents _legacyMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents _saveImageDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents _colourDialog As System.Windows.Forms.ColorDialog
    ''' <summary>
    ''' PrintDocument is written unqualified because of the System.Drawing.Printing import at the
    ''' top.
    ''' </summary>
    Friend WithEvents _printDocument As PrintDocument

#End Region

#Region " Variable Declarations "

    Public IsDirty As Boolean
    Public CanvasSize As Size
    ''' <summary>
    ''' Set to the full path by OpenFile and emptied by frmMain_CreateNewGraph.
    ''' </summary>
    Public FileName As String
    ''' <summary>
    ''' The last segment of FileName; GraphTitle shows it, and when it is empty GraphTitle falls
    ''' back to a "New ..." title.
    ''' </summary>
    Public FileTitle As String
    Public FileExtension As String

    Private _lastMousePoint As Point
    Private _mouseDownPoint As Point

    Private _activeGraphIndex As Integer

    Private _seriesPens() As Pen
    Private _graphSize As Size
    Private _previousSize As Size
    Private _plotBounds As Rectangle

    Public DefaultCursor, LassoCursor, MoveCursor, ResizeHorizontalCursor As System.Windows.Forms.Cursor
    Public ResizeVerticalCursor, CrosshairCursor, PanCursor, ZoomCursor, EditCursor As System.Windows.Forms.Cursor
    Public ImageLineGraph, ImageBarGraph, ImagePieGraph, ImageAreaGraph, ImageMarker, ImageLabel, ImageAxis, ImageGrid, ImageShadow, ImageLasso As System.Drawing.Image
    Public ImageUndo, ImageRedo, ImageOpen, ImageSave, ImagePrint, ImageCopy, ImageHelp, ImageDelete As System.Drawing.Image

    Public PrintSize As Size
    Public PlotItems() As PlotItem
    Public HitAreas() As System.Drawing.Rectangle
    Public MarkerRegions() As System.Drawing.Region
    Public LabelRegions() As System.Drawing.Region
    Public BarRegions() As System.Drawing.Region
    Public PieRegions() As System.Drawing.Region
    Public LineRegions() As System.Drawing.Region
    Public AxisRegions() As System.Drawing.Region
    Public GridRegions() As System.Drawing.Region
    Public ShadowRegions() As System.Drawing.Region
    Public SeriesRegions() As System.Drawing.Region
    Public SelectionRegion As System.Drawing.Region
    Public SelectionBounds As System.Drawing.Rectangle
    Public HandlePoints() As System.Drawing.Point
    Public IsLassoActive As Boolean
    Public IsZoomed As Boolean
    Public MaxSize As Size
    Public PreviewImage As System.Drawing.Image
    Public ScaleX, ScaleY As Double
    ''' <summary>
    ''' Two parallel arrays kept at the same length: OpenFile grows both by one for each path not
    ''' already listed, so index i of RecentFileTitles is the title of RecentFiles(i). Both are
    ''' Nothing until the first file is opened.
    ''' </summary>
    Public RecentFiles(), RecentFileTitles() As String
    Public ShadingBrush As System.Drawing.TextureBrush

    Private _pageSettings As System.Drawing.Printing.PageSettings
    Private _leftMargin As Short
    Private _rightMargin As Short
    Private _topMargin As Short
    Private _bottomMargin As Short
    Private _zoomFactor As Single

    Private _encryptionAlgorithm As System.Security.Cryptography.Rijndael

    Public IsEncrypted As Boolean
    Private _highlightPen As Pen

    Private _isLoading As Boolean
    Private _isInitialised As Boolean
    ''' <summary>
    ''' False until a graph is created or opened. While it is False, RedrawGraph and DrawGraph show
    ''' only the no-graph text, not a title, axes or data.
    ''' </summary>
    Private _isDrawingEnabled As Boolean
    Private _isPrinting As Boolean
    Public ShowLegend As Boolean
    Private _isResizing As Boolean
    Private _isDragging As Boolean
    Private _isUndoing As Boolean
    Private _isRedoing As Boolean
    Private _isSelecting As Boolean
    Private _isMarkerMode As Boolean
    Private _isPending As Boolean
    Public ShowGrid As Boolean
    Private _isZooming As Boolean
    Public ShowMarkers As Boolean
    Private _isSnapEnabled As Boolean
    Private _isFormatPainting As Boolean
    Private _statusMessage As String
    Private _isClosing As Boolean
    Private _lastClientSize As Size
    Private _isMaximised As Boolean
    Private _isAutoScale As Boolean
    Private _isShowingLines As Boolean
    Private _isShowingRegions As Boolean
    Private _isShowingPoints As Boolean
    Private _isFontDialogOpen As Boolean
    Private _lastPoint As Point
    Private _originPoint As Point
    Private _isRecordChanged As Boolean
    Private _lastSavedText As String
    Private _rotationAngle As Single
    Private _dragState As DragState
    Private _isBorderVisible As Boolean
    Private _anchorPoint As Point
    Private _selectionState As ElementKind
    Private _zoomState As DisplayOptions2
    Private _isMeasuring As Boolean
    Private _lineWidth As Short
    Private _markerSize As Short
    Private _isCanvasCentred As Boolean
    Private _isHelpOpen As Boolean
    Private _labelFontSize As Short
    Private _isPreviewing As Boolean
    Private _isLegendVisible As Boolean
    Private _isDataModified As Boolean

#End Region

#Region " Main window "

    ''' <summary>
    ''' Getting Started and the graph settings; closing them only hides them, so the same
    ''' instance is shown again.
    ''' </summary>
    Private _gettingStarted As GraphMenuForm
    Private _graphSettings As GraphSettingsForm2

    ''' <summary>
    ''' Fallback colours for pie slices whose barColour is empty, cycled by entry index: entry 7
    ''' gets 7 Mod 6 = 1, Orange.
    ''' </summary>
    Private Shared ReadOnly SliceColours() As Color = {Color.SteelBlue, Color.Orange, Color.SeaGreen, Color.Crimson, Color.Goldenrod, Color.MediumPurple}

    ''' <summary>
    ''' Builds the controls, registers the window in the shared list, and sets the placeholder texts
    ''' that NoDataText and RedrawGraph return before any graph exists.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' The shared list is created by whichever MainForm is constructed first.
        If _openWindows Is Nothing Then _openWindows = New List(Of WeakReference)
        _openWindows.Add(New WeakReference(Me))
        strNoDataEntered = "No graph yet. Make a new graph or open one from the File menu."
        strNoLineData = "This line graph has no data yet."
        strNoBarData = "This bar graph has no data yet."
        strNoPieData = "This pie graph has no data yet."
    End Sub

    Private Sub InitializeComponent()
        _menuStrip = New System.Windows.Forms.MenuStrip
        _fileMenu = New System.Windows.Forms.ToolStripMenuItem("&File")
        _newMenuItem = New System.Windows.Forms.ToolStripMenuItem("&New...")
        _openMenuItem = New System.Windows.Forms.ToolStripMenuItem("&Open...")
        _exitMenuItem = New System.Windows.Forms.ToolStripMenuItem("E&xit")
        _toolsMenu = New System.Windows.Forms.ToolStripMenuItem("&Tools")
        _graphOptionsMenuItem = New System.Windows.Forms.ToolStripMenuItem("Graph &settings...")
        _showLegendDialogMenuItem = New System.Windows.Forms.ToolStripMenuItem("&Legend options...")
        _helpMenu = New System.Windows.Forms.ToolStripMenuItem("&Help")
        _tipsMenuItem = New System.Windows.Forms.ToolStripMenuItem("&Tips...")
        _mainToolStrip = New System.Windows.Forms.ToolStrip
        _shadowToolButton = New System.Windows.Forms.ToolStripButton("Shadow...")
        _graphStyleDropDownButton = New System.Windows.Forms.ToolStripDropDownButton("Graph type...")
        _graphPictureBox = New System.Windows.Forms.PictureBox
        _openFileDialog = New System.Windows.Forms.OpenFileDialog
        _statusStrip = New System.Windows.Forms.StatusStrip
        _notificationStatusLabel = New System.Windows.Forms.ToolStripStatusLabel

        _fileMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {_newMenuItem, _openMenuItem, _exitMenuItem})
        _toolsMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {_graphOptionsMenuItem, _showLegendDialogMenuItem})
        _helpMenu.DropDownItems.Add(_tipsMenuItem)
        _menuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {_fileMenu, _toolsMenu, _helpMenu})
        _graphStyleDropDownButton.ShowDropDownArrow = False
        _mainToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {_shadowToolButton, _graphStyleDropDownButton})
        _statusStrip.Items.Add(_notificationStatusLabel)
        _graphPictureBox.Dock = System.Windows.Forms.DockStyle.Fill
        _graphPictureBox.BackColor = Color.White
        _openFileDialog.Filter = "Graphs (*.line;*.xml)|*.line;*.xml|All files (*.*)|*.*"

        Me.ClientSize = New Size(760, 540)
        Me.Controls.Add(_graphPictureBox)
        Me.Controls.Add(_statusStrip)
        Me.Controls.Add(_mainToolStrip)
        Me.Controls.Add(_menuStrip)
    End Sub

    ''' <summary>
    ''' The first RedrawGraph runs with drawing still disabled, so the title reads "Graphs" and the
    ''' status strip shows the no-graph text.
    ''' </summary>
    Private Sub MainForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        RedrawGraph()
        ' Tips are shown before Getting Started, so Getting Started, activated last by
        ' ShowKeptWindow, ends up the active window.
        If My.Settings.ShowThisFormAtStartup Then ShowTips()
        ShowKeptWindow(_gettingStarted)
    End Sub

    ''' <summary>
    ''' Shows a window that hides rather than closes, creating it the first time.
    ''' </summary>
    Private Sub ShowKeptWindow(Of T As {Form, New})(ByRef window As T)
        ' The window is passed ByRef, so a newly created instance is stored back in the caller's
        ' field. A disposed window cannot be shown again and is replaced by a new one.
        If window Is Nothing OrElse window.IsDisposed Then
            window = New T
            ' Setting the owner keeps the window above the main form and minimises it along with
            ' the main form.
            window.Owner = Me
        End If
        window.Show()
        ' Show does nothing more for a window that is already visible; Activate still brings it to
        ' the front.
        window.Activate()
    End Sub

    Private Sub ShowTips()
        ' Each call creates a separate, modeless tips window owned by this form.
        Dim tips As New TipsForm
        tips.Show(Me)
    End Sub

    Private Sub _newMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _newMenuItem.Click
        ShowKeptWindow(_gettingStarted)
    End Sub

    Private Sub _tipsMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _tipsMenuItem.Click
        ShowTips()
    End Sub

    Private Sub _graphOptionsMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _graphOptionsMenuItem.Click
        ShowKeptWindow(_graphSettings)
    End Sub

    ''' <summary>
    ''' The shadow is the line graph's; for a bar or pie graph a note says it is not available.
    ''' </summary>
    Private Sub _shadowToolButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _shadowToolButton.Click
        ' Only the line graph has a shadow. For any other kind, a modal InfoForm is shown and
        ' disposed, and the handler returns without redrawing because nothing has changed.
        If gStyleVal <> GraphKind.TotalsLine Then
            Using notAvailable As New InfoForm
                notAvailable.ShowDialog(Me)
            End Using
            Exit Sub
        End If
        Using shadowForm As New ShadowSettingsForm
            ' ApplyShadowSettings runs before the form is shown. Redrawing after ShowDialog
            ' returns makes any change to CurDetails.lineShadow visible, since DrawLines reads it
            ' on every paint.
            shadowForm.ApplyShadowSettings()
            shadowForm.ShowDialog(Me)
        End Using
        RedrawGraph()
    End Sub

    ''' <summary>
    ''' Whether the graph plots dates or numeric values.
    ''' </summary>
    Private Sub _graphStyleDropDownButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _graphStyleDropDownButton.Click
        Using typeForm As New GraphTypeForm
            ' The form starts from the graph's current choice, and its value is copied back once
            ' the modal dialog closes, whichever button closed it. The redraw then updates the
            ' title, the status text and the x positions, since XValueOf reads dateGraph.
            typeForm.UseDates = CurDetails.dateGraph
            typeForm.ShowDialog(Me)
            CurDetails.dateGraph = typeForm.UseDates
        End Using
        RedrawGraph()
    End Sub

    Private Sub _showLegendDialogMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _showLegendDialogMenuItem.Click
        Dim legendOptions As New LegendOptionsForm
        ' The legend options form is modeless, so it is not disposed here. It is shown first and
        ' then handed this form and the managers that match the current graph.
        legendOptions.Show(Me)
        legendOptions.ShowLegendManagers(Me, LegendManagers())
    End Sub

    ''' <summary>
    ''' The legend managers of the current graph: the line graph's, or those of the bar style.
    ''' </summary>
    Private Function LegendManagers() As graphKingLegendManagerType()
        ' A line graph always uses the line managers; every other kind is chosen by bar style. For
        ' example, a bar graph with the Stack style gets gLegStackMgr, while a pie, created with
        ' the Series style, falls through to gLegSeriesMgr.
        If gStyleVal = GraphKind.TotalsLine Then Return gLegLineMgr
        Select Case gBarStyleVal
            Case BarStyle.Stack : Return gLegStackMgr
            Case BarStyle.Area : Return gLegAreaMgr
            Case Else : Return gLegSeriesMgr
        End Select
    End Function

    Private Sub _exitMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _exitMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Makes a new, empty graph. The name Getting Started passes, such as mnuFileBarStackTimes,
    ''' gives its kind, its bar style and whether it plots dates (Times) or numbers (Numerals); a
    ''' name it does not know changes nothing.
    ''' </summary>
    Public Sub frmMain_CreateNewGraph(ByVal mnuName As String, ByVal e As System.EventArgs)
        ' The pattern is anchored at both ends and has two exclusive alternatives. For
        ' "mnuFileBarStackTimes", groups 1 to 3 are Bar, Stack and Times and groups 4 and 5 are
        ' empty. For "mnuFilePieSeries", groups 1 to 3 are empty and groups 4 and 5 are Pie and
        ' Series.
        Dim kind As System.Text.RegularExpressions.Match = System.Text.RegularExpressions.Regex.Match(mnuName, _
            "^mnuFile(?:(Line|Bar)(Series|Area|Stack)(Times|Numerals)|(Pie)(Series))$")
        ' A name the pattern rejects leaves the current graph, its file name and the drawing state
        ' untouched.
        If Not kind.Success Then Exit Sub

        ' Only one alternative can match, so joining group 1 with group 4 yields exactly one of
        ' Line, Bar or Pie.
        Select Case kind.Groups(1).Value & kind.Groups(4).Value
            Case "Line" : gStyleVal = GraphKind.TotalsLine
            Case "Bar" : gStyleVal = GraphKind.Bar
            Case "Pie" : gStyleVal = GraphKind.Pie
        End Select
        ' The style name comes from group 2 or group 5, again with only one of them non-empty, so
        ' a pie always gets the Series style.
        gBarStyleVal = [Enum].Parse(GetType(BarStyle), kind.Groups(2).Value & kind.Groups(5).Value)
        CurDetails = New gCurDetails
        ' This is True for Times and also for a pie, whose group 3 is empty and so is not
        ' "Numerals".
        CurDetails.dateGraph = kind.Groups(3).Value <> "Numerals"
        ' An empty record array makes HasData return False, so the new graph paints its kind's
        ' no-data text under its title and axes.
        Records = New graphKingRecordType() {}
        ' Clearing the file name makes GraphTitle build a title such as "New bar graph, stack,
        ' calendar dates".
        FileName = ""
        FileTitle = ""
        _isDrawingEnabled = True
        RedrawGraph()
    End Sub

    ''' <summary>
    ''' Opens a saved graph, whose root is entireFileSaveStruct written with BinaryFormatter, and
    ''' draws it. A file that is not a saved graph is refused with a message and the graph stays as
    ''' it was.
    ''' </summary>
    Public Sub OpenFile(ByVal path As String)
        Dim saved As entireFileSaveStruct
        ' Reading and the cast to entireFileSaveStruct share a single Try. A missing file, a read
        ' error or a root of another type all end in the message, before any shared state has been
        ' assigned.
        Try
            Using stream As New IO.FileStream(path, IO.FileMode.Open, IO.FileAccess.Read)
                saved = CType(New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter().Deserialize(stream), entireFileSaveStruct)
            End Using
        Catch ex As Exception
            MessageBox.Show(Me, "Cannot open " & path & " as a graph." & vbCrLf & ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End Try

        ' From here the saved structure replaces the whole current graph: records, kind, bar
        ' style, details and all four legend managers, so every redraw and the legend dialog see
        ' the opened file.
        globalCurrentEntireSavedRecord = saved
        Records = saved.gR_save
        gStyleVal = saved.gStyleVal
        gBarStyleVal = saved.gBarStyleVal
        CurDetails = saved.gD_gCurDetails
        gLegLineMgr = saved.g_saveLeg
        gLegStackMgr = saved.g_saveStackLeg
        gLegSeriesMgr = saved.g_saveSeriesLeg
        gLegAreaMgr = saved.g_saveAreaLeg
        FileName = path
        ' LastIndexOfAny returns -1 when the path has no separator, so the title is then the whole
        ' path. For "C:\graphs\sales.line" the last separator is at 9, and the title becomes
        ' "sales.line".
        FileTitle = path.Substring(path.LastIndexOfAny(New Char() {"\"c, "/"c}) + 1)
        CurDetails.curOpenFile = path
        ' Array.IndexOf compares the strings exactly, so a path already in the list is not added
        ' again, while the same file under a different spelling or case would be.
        If RecentFiles Is Nothing OrElse Array.IndexOf(RecentFiles, path) < 0 Then
            Dim count As Integer = If(RecentFiles Is Nothing, 0, RecentFiles.Length)
            ' ReDim Preserve to index count gives count + 1 elements and keeps the old ones. With
            ' 2 files listed, the arrays become 3 long and the new path goes in slot 2. On the
            ' first open, both arrays start from Nothing.
            ReDim Preserve RecentFiles(count)
            ReDim Preserve RecentFileTitles(count)
            RecentFiles(count) = path
            RecentFileTitles(count) = FileTitle
        End If
        _isDrawingEnabled = True
        RedrawGraph()
    End Sub

    ''' <summary>
    ''' File > Open...: picks a saved graph with the open file dialog and opens it.
    ''' </summary>
    Public Sub mnuFileOpen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _openMenuItem.Click
        ' Cancelling the dialog leaves the current graph as it was.
        If _openFileDialog.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
            OpenFile(_openFileDialog.FileName)
        End If
    End Sub

#End Region

#Region " Drawing "

    ''' <summary>
    ''' Shows the current graph again: its title, what the status strip says of it, and the graph
    ''' itself, which the picture box paints.
    ''' </summary>
    Friend Sub RedrawGraph()
        ' With a graph present, the window title becomes, for example, "Graphs - sales.line", and
        ' the status strip shows the kind, bar style and axis type.
        If _isDrawingEnabled Then
            Me.Text = "Graphs - " & GraphTitle()
            _notificationStatusLabel.Text = GraphDescription()
        Else
            Me.Text = "Graphs"
            _notificationStatusLabel.Text = strNoDataEntered
        End If
        ' Invalidate only schedules a repaint; the drawing itself happens in the picture box's
        ' Paint handler through DrawGraph.
        _graphPictureBox.Invalidate()
    End Sub

    Friend Function GraphTitle() As String
        ' An opened file shows its file name; a new graph shows its description lower-cased, for
        ' example "New line graph, series, numerical values".
        If FileTitle <> "" Then Return FileTitle
        Return "New " & GraphDescription().ToLower
    End Function

    ''' <summary>
    ''' The kind of the graph, with its bar style and whether it plots dates or numbers, which pie
    ''' graphs do not choose.
    ''' </summary>
    Friend Function GraphDescription() As String
        ' The function's own name serves as the local holding the kind's text. A pie returns at
        ' once without the bar style and axis type, which it has no choice of.
        Select Case gStyleVal
            Case GraphKind.TotalsLine
                GraphDescription = "Line graph"
            Case GraphKind.Bar
                GraphDescription = "Bar graph"
            Case Else
                Return "Pie graph"
        End Select
        ' gBarStyleVal.ToString gives the enum member's name, such as "Area", so the result reads,
        ' for example, "Bar graph, Area, calendar dates".
        Return GraphDescription & ", " & gBarStyleVal.ToString & ", " & If(CurDetails.dateGraph, "calendar dates", "numerical values")
    End Function

    ''' <summary>
    ''' The text an empty graph shows, after its kind.
    ''' </summary>
    Friend Function NoDataText() As String
        ' Before any graph exists, the general text is used whatever kind gStyleVal holds.
        If Not _isDrawingEnabled Then Return strNoDataEntered
        Select Case gStyleVal
            Case GraphKind.Bar : Return strNoBarData
            Case GraphKind.Pie : Return strNoPieData
            Case Else : Return strNoLineData
        End Select
    End Function

    Private Function HasData() As Boolean
        ' True when at least one record has an entry. A pie draws only the first record, so for a
        ' pie the answer comes from that record alone: the loop returns on the first pass either
        ' way.
        If Records Is Nothing OrElse Records.Length = 0 Then Return False
        For Each record As graphKingRecordType In Records
            If record.gE IsNot Nothing AndAlso record.gE.Length > 0 Then Return True
            ' A pie shows the first record alone.
            If gStyleVal = GraphKind.Pie Then Return False
        Next
        Return False
    End Function

    Private Sub _graphPictureBox_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles _graphPictureBox.Paint
        ' The whole client rectangle is passed, so the plot scales with the picture box, which
        ' fills the form.
        DrawGraph(e.Graphics, _graphPictureBox.ClientRectangle)
    End Sub

    Private Sub DrawGraph(ByVal g As Graphics, ByVal area As Rectangle)
        g.Clear(Color.White)
        g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
        ' The plot is inset 50 on the left, 45 at the top, 30 on the right and 35 at the bottom.
        ' For a 700 by 400 area, that gives a plot from (50, 45) measuring 620 by 320, with its
        ' bottom edge at 365.
        Dim plot As New Rectangle(area.Left + 50, area.Top + 45, area.Width - 80, area.Height - 80)
        If _isDrawingEnabled Then
            Using titleFont As New Font(Me.Font.FontFamily, 14, FontStyle.Bold)
                g.DrawString(GraphTitle(), titleFont, Brushes.Black, area.Left + 10, area.Top + 8)
            End Using
            ' A pie has no axes; other kinds get a left axis and a bottom axis along the plot's
            ' edges.
            If gStyleVal <> GraphKind.Pie Then
                g.DrawLine(Pens.Black, plot.Left, plot.Top, plot.Left, plot.Bottom)
                g.DrawLine(Pens.Black, plot.Left, plot.Bottom, plot.Right, plot.Bottom)
            End If
        End If
        ' The no-data text is centred in the plot rectangle. Returning here also protects the
        ' drawing routines below, which rely on Records holding at least one entry.
        If Not _isDrawingEnabled OrElse Not HasData() Then
            Dim centred As New StringFormat
            centred.Alignment = StringAlignment.Center
            centred.LineAlignment = StringAlignment.Center
            g.DrawString(NoDataText(), Me.Font, Brushes.DimGray, plot, centred)
            Exit Sub
        End If

        Select Case gStyleVal
            Case GraphKind.TotalsLine : DrawLines(g, plot)
            Case GraphKind.Bar : DrawBars(g, plot)
            Case GraphKind.Pie : DrawPie(g, plot)
        End Select
    End Sub

    Private Function XValueOf(ByVal entry As graphKingEntryType) As Double
        ' ToOADate turns a date into a day count as a Double, so date graphs and numeric graphs
        ' share the same x scaling in DrawLines.
        If CurDetails.dateGraph Then Return entry.dateVal.ToOADate
        Return entry.Xax_Val
    End Function

    ''' <summary>
    ''' A line a record through its entries' totals, against their dates or x values, with the
    ''' graph's shadow under it when the shadow is on.
    ''' </summary>
    Private Sub DrawLines(ByVal g As Graphics, ByVal plot As Rectangle)
        ' The x range starts inverted so that the first entry sets it. The y range starts at 0 on
        ' both ends, so 0 is always inside it and the bottom of the plot is never above zero.
        Dim loX As Double = Double.MaxValue, hiX As Double = Double.MinValue, loY As Double = 0, hiY As Double = 0
        For Each record As graphKingRecordType In Records
            If record.gE Is Nothing Then Continue For
            For Each entry As graphKingEntryType In record.gE
                loX = Math.Min(loX, XValueOf(entry)) : hiX = Math.Max(hiX, XValueOf(entry))
                loY = Math.Min(loY, entry.total) : hiY = Math.Max(hiY, entry.total)
            Next
        Next
        ' Widening an empty range by one avoids division by zero. A graph whose entries all have x
        ' = 5 gets the range 5 to 6, and every point lands on the left edge.
        If hiX = loX Then hiX = loX + 1
        If hiY = loY Then hiY = loY + 1

        Dim shadow As shadowType = CurDetails.lineShadow
        For Each record As graphKingRecordType In Records
            If record.gE Is Nothing OrElse record.gE.Length = 0 Then Continue For
            Dim points(record.gE.Length - 1) As PointF
            Dim shadowPoints(record.gE.Length - 1) As PointF
            For i As Integer = 0 To record.gE.Length - 1
                ' Linear mapping into the plot. With x from 0 to 10, a plot left edge of 50 and a
                ' width of 620, x = 5 lands at 50 + 0.5 × 620 = 360. With totals from 0 to 80, a
                ' height of 320 and a bottom edge of 365, a total of 40 lands at 365 − 160 = 205.
                points(i) = New PointF(CSng(plot.Left + (XValueOf(record.gE(i)) - loX) / (hiX - loX) * plot.Width), _
                                       CSng(plot.Bottom - (record.gE(i).total - loY) / (hiY - loY) * plot.Height))
                ' The shadow is the same line moved by the shadow offset, so the shadow's shape
                ' always matches the line's.
                shadowPoints(i) = PointF.Add(points(i), shadow.offSet)
            Next
            ' A record width of 0 or less is still drawn 1 pixel wide.
            Dim width As Single = Math.Max(1, record.lineWidth)
            If shadow.showShadow Then
                ' Blackness runs from -10, nearly clear, to 10, nearly black; focus widens the shadow.
                Using shadowPen As New Pen(Color.FromArgb(120 + shadow.blackness * 12, Color.Black), width + Math.Max(0, shadow.focus))
                    DrawPolyline(g, shadowPen, shadowPoints)
                End Using
            End If
            Using linePen As New Pen(record.colourARGB, width)
                DrawPolyline(g, linePen, points)
            End Using
        Next
    End Sub

    Private Sub DrawPolyline(ByVal g As Graphics, ByVal linePen As Pen, ByVal points() As PointF)
        ' Graphics.DrawLines needs at least two points, so a record with a single entry is drawn
        ' as a 6-pixel dot centred on that point.
        If points.Length = 1 Then
            Using dot As New SolidBrush(linePen.Color)
                g.FillEllipse(dot, points(0).X - 3, points(0).Y - 3, 6, 6)
            End Using
        Else
            g.DrawLines(linePen, points)
        End If
    End Sub

    ''' <summary>
    ''' A bar an entry, the height of its incVal, the records' bars side by side.
    ''' </summary>
    Private Sub DrawBars(ByVal g As Graphics, ByVal plot As Rectangle)
        ' The number of groups is the entry count of the longest record, and the y range again
        ' always includes 0. Because DrawGraph only gets here when HasData is True, at least one
        ' group exists.
        Dim groups As Integer = 0, loY As Double = 0, hiY As Double = 0
        For Each record As graphKingRecordType In Records
            If record.gE Is Nothing Then Continue For
            groups = Math.Max(groups, record.gE.Length)
            For Each entry As graphKingEntryType In record.gE
                loY = Math.Min(loY, entry.incVal) : hiY = Math.Max(hiY, entry.incVal)
            Next
        Next
        If hiY = loY Then hiY = loY + 1

        ' For a plot 620 wide with 4 groups, each group is 155 wide. With 2 records each bar is
        ' 155 × 0.8 / 2 = 62 wide, leaving a 10% gap at either side of a group.
        Dim groupWidth As Single = CSng(plot.Width / groups)
        Dim barWidth As Single = groupWidth * 0.8F / Records.Length
        ' The pixel row of the value 0. With values from −20 to 60, a height of 320 and a bottom
        ' edge of 365, zeroY = 365 + (−20 / 80) × 320 = 285.
        Dim zeroY As Single = CSng(plot.Bottom + loY / (hiY - loY) * plot.Height)
        For r As Integer = 0 To Records.Length - 1
            If Records(r).gE Is Nothing Then Continue For
            Using barBrush As New SolidBrush(Records(r).colourARGB)
                For i As Integer = 0 To Records(r).gE.Length - 1
                    ' Bars grow from the zero row: in the same example, a value of 40 has its top
                    ' at 365 − (60 / 80) × 320 = 125.
                    Dim top As Single = CSng(plot.Bottom - (Records(r).gE(i).incVal - loY) / (hiY - loY) * plot.Height)
                    ' Using Min and Abs lets a negative value draw downward from the zero row with
                    ' a positive height. A bar's x position is the group's left edge, plus the 10%
                    ' gap, plus one bar width for each record before it.
                    g.FillRectangle(barBrush, plot.Left + i * groupWidth + groupWidth * 0.1F + r * barWidth, Math.Min(top, zeroY), barWidth, Math.Abs(zeroY - top))
                Next
            End Using
        Next
    End Sub

    ''' <summary>
    ''' A slice an entry of the first record, the size of its incVal; entries of no more than
    ''' zero have no slice.
    ''' </summary>
    Private Sub DrawPie(ByVal g As Graphics, ByVal plot As Rectangle)
        ' HasData has already checked that the first record has entries, so the pie draws only
        ' that record.
        Dim entries() As graphKingEntryType = Records(0).gE
        Dim total As Double = 0
        For Each entry As graphKingEntryType In entries
            If entry.incVal > 0 Then total += entry.incVal
        Next
        ' The pie is the largest square that fits in the plot, centred in it.
        Dim size As Integer = Math.Min(plot.Width, plot.Height)
        Dim pieRect As New Rectangle(plot.Left + (plot.Width - size) \ 2, plot.Top + (plot.Height - size) \ 2, size, size)
        ' GDI+ angles run clockwise from the positive x axis, so −90 starts the first slice at
        ' twelve o'clock.
        Dim startAngle As Single = -90
        For i As Integer = 0 To entries.Length - 1
            If entries(i).incVal <= 0 Then Continue For
            ' Each positive value gets its share of 360 degrees. For the values 30, 10, −5 and 20,
            ' the total is 60 and the sweeps are 180, 60, none and 120.
            Dim sweep As Single = CSng(360 * entries(i).incVal / total)
            Dim sliceColour As Color = entries(i).barColour
            ' The fallback colour is chosen by the entry's position in the record, and skipped
            ' entries still count toward that position.
            If sliceColour.IsEmpty Then sliceColour = SliceColours(i Mod SliceColours.Length)
            Using sliceBrush As New SolidBrush(sliceColour)
                g.FillPie(sliceBrush, pieRect, startAngle, sweep)
            End Using
            startAngle += sweep
        Next
    End Sub

#End Region

End Class
