' Declares the graph program's shared state as one module: the global records, the line-graph
' label, marker and arrow arrays, the legend managers, and the structures and enums that describe
' every graph element. Each record carries its own entries and per-record styling. Stack, series
' and area groupings point back at entries through RecordNum and EntryNum pairs. Serializable
' structures split kept data from geometry marked NonSerialized, such as regions, paths, pens and
' hit rectangles, which is left at its default after deserializing and has to be rebuilt.
' entireFileSaveStruct gathers these module-level arrays and settings into one value that can be
' stored or copied.
Option Strict On

Imports App
Imports System.Drawing.Drawing2D

Namespace Global.Graph_King
    Module mMain

#Region "Declare Variables"

        ''' <summary>
        ''' Binds the Win32 SetFocus entry point of user32 under the name putFocusAPIcall. The
        ''' window handle is passed as an Integer, and the Integer result is the handle that held
        ''' focus before the call.
        ''' </summary>
        Public Declare Function putFocusAPIcall Lib "user32" Alias "SetFocus" (ByVal hwnd As Integer) As Integer

#Region "		  Type structures "

        Private isSame As Boolean

        ''' <summary>
        ''' Holds only a bar colour. graphKingEntryType keeps it in gdip, which is marked
        ''' NonSerialized, so a colour stored here is lost on a serialize round trip. The entry's
        ''' own barColour field is serialized.
        ''' </summary>
        Friend Structure GK_entryGDIplusDetails
            Public barColour As Color
        End Structure

#End Region

        Private num As Short

        Dim locationOfForm As Point
        Private str As String

        Public saveImgAsStrVal As String
        Public selBackPicStrVal As String

        Private wotMnuEdDetails As rsnEdDetails
        Private wotBool As VersionStatus
        Private wotBoolVal As Boolean
        ''' <summary>
        ''' Each element holds an array of whole-graph snapshots plus an IDnum, so several complete
        ''' graphs can be kept side by side in memory.
        ''' </summary>
        Public superRec() As superRecType

        ''' <summary>
        ''' Per-position groupings for the series, area and stack bar styles. Each element has a
        ''' date and an x value, and its brkBarOrFruitType items carry the RecordNum and EntryNum
        ''' pair of the entry they draw. Rebuild these groupings whenever Records changes, or they
        ''' will point at the wrong entries. entireFileSaveStruct keeps copies in
        ''' g_saveSeriesBarGraph, g_saveAreaGraph and g_saveStackBarGraph.
        ''' </summary>
        Public gSeriesBarGraph() As graphKingSeriesType
        Public gAreaGraph() As graphKingAreaGraphType
        Public gStackBarGraph() As graphKingStackType
        ''' <summary>
        ''' Picks one of the four BarStyle layouts. It is saved under the same name in
        ''' entireFileSaveStruct.
        ''' </summary>
        Public gBarStyleVal As BarStyle

        Public wotDateVal As Date
        Public wotDateVal2 As Date

        Private val As Double
        Private newPropertyValue As Double
        Private val2 As Double
        Private val3 As Double
        Public wotDateVal3 As Date
        Public wotDateVal4 As Date

#End Region

        Public ttBtnHide As ToolTip
        Public ttBtnClose As ToolTip
        Public ttBtnDelete As ToolTip

        Public webSiteURL As String
        Public emailSiteURL As String
        Public newGridLineColour As Color
        Public divShadowVal As Short
        Private propertyValueHatch As Boolean
        Private isACricketGraph As Boolean
        Private wotState As Boolean

        Public GraphGlobal As graphKingGlobalType
        ''' <summary>
        ''' The main data set. Each record holds its entries in gE together with its line, bar, pie,
        ''' area and legend styling. The same type is stored in entireFileSaveStruct.gR_save, so any
        ''' field added to graphKingRecordType is carried into snapshots automatically. Such a field
        ''' is serialized unless it is marked NonSerialized.
        ''' </summary>
        Public Records() As graphKingRecordType
        ''' <summary>
        ''' Labels, arrows, side markers and grid fills for the line graph live here at module
        ''' level. The bar and pie equivalents sit inside each record, for example labelForBarGraph
        ''' and mrkTopForBarGraph. Each of these arrays has a g_save counterpart in
        ''' entireFileSaveStruct.
        ''' </summary>
        Public gLabelForLineGraph() As graphKingLabelDetails
        Public gArwForLineGraph() As graphKingArwDetails
        Public gMrkBottomForLineGraph() As graphKingLabelDetails
        Public gMrkTopForLineGraph() As graphKingLabelDetails
        Public gMrkLeftForLineGraph() As graphKingLabelDetails
        Public gMrkRightForLineGraph() As graphKingLabelDetails
        Public gGridFillForLineGraph() As gridFillDetailsType
        Public gSideDetails As graphKingSideType
        ''' <summary>
        ''' One legend manager array per graph layout: line, stack, series and area. They are saved
        ''' in g_saveLeg, g_saveStackLeg, g_saveSeriesLeg and g_saveAreaLeg. The bar and pie legend
        ''' managers are kept per record instead, in legBarMgr and legPieMgr.
        ''' </summary>
        Public gLegLineMgr() As graphKingLegendManagerType
        Public gLegStackMgr() As graphKingLegendManagerType
        Public gLegSeriesMgr() As graphKingLegendManagerType
        Public gLegAreaMgr() As graphKingLegendManagerType
        ''' <summary>
        ''' Fixed upper and lower totals and a last date, each paired with a Boolean flag.
        ''' hiLoDateDetailsType repeats these six fields under the same names, which is how they
        ''' travel inside entireFileSaveStruct.
        ''' </summary>
        Public gHiSetTotVal As Double
        Public gUseHiOfGraphTotVal As Boolean
        Public gLoSetTotVal As Double
        Public gUseLoOfGraphTotVal As Boolean
        Public gSetLastDateForTotLine As Date
        Public gUseLastDateOfGraphTotVal As Boolean
        ''' <summary>
        ''' Day offsets and their flags. The saved form in hiLoDateDetailsType keeps oDaysB4 and
        ''' oDaysAfter, but its flags are named oUseSetLoDate and oUseSetHiDate, so copying code
        ''' must map the names by hand.
        ''' </summary>
        Public oDaysB4 As Integer
        Public oUseSetLoDateOrXVal As Boolean
        Public oDaysAfter As Integer
        Public oUseSetHiDateOrXVal As Boolean
        ''' <summary>
        ''' Saved as gSaveColourArrID. Each record also has its own colourArrID of the same Short
        ''' type.
        ''' </summary>
        Public gColourArrID As Short
        Public gNotDrawCrossLineForZeroY_ValLineGraph As Boolean
        ''' <summary>
        ''' Saved as gSaveBackColourForLineGraph in entireFileSaveStruct.
        ''' </summary>
        Public gBackColourForLineGraph As Color

        Public clipboardStr As String
        Public filesPathStr As String

        ''' <summary>
        ''' Three independent Booleans, and nothing in the structure stops more than one being set.
        ''' gStyleVal, by contrast, holds exactly one GraphKind value.
        ''' </summary>
        Public gGraphType As graphKingGraphStyleType
        Public gStyleVal As GraphKind

        Public isHead As Boolean

        ''' <summary>
        ''' The current selection. Its RecordNum and EntryNum are Long, while recEntType and
        ''' brkBarOrFruitType use Short. Under Option Strict a Long-to-Short assignment needs an
        ''' explicit conversion such as CShort, which throws OverflowException for values outside
        ''' -32768 to 32767.
        ''' </summary>
        Public gCur As gCurType
        Public gCurTemp As recEntType

        Public opacValue As Double
        Public opacHideValue As Double
        Public opacSolidValue As Double

        ''' <summary>
        ''' Saved as gD_gCurDetails. It also holds the stack, series and area bar settings that
        ''' barDetailsType describes.
        ''' </summary>
        Public CurDetails As gCurDetails
        ''' <summary>
        ''' gConstants mixes a compile-time constant with one instance field. TopGapValue is a
        ''' Const, so it takes no storage in this value and is the same wherever it is read. Only
        ''' boo varies.
        ''' </summary>
        Public Constants As gConstants

        ''' <summary>
        ''' Saved as g_dateFormatStruct. unitsOfMeasurementProp, below, is saved as g_unitOfMeas.
        ''' </summary>
        Public dateFormatStruct As dateFormatStructType
        Public graphSizeFA As Size
        Public unitsOfMeasurementProp As unitOfM
        Public picGraphDpiX As Single

        ''' <summary>
        ''' Saved as g_saveBackPicDetails. Its two Bitmap fields carry no NonSerialized mark, so
        ''' serializing a snapshot includes them.
        ''' </summary>
        Public gBackPic As backPicDetailsType
        ''' <summary>
        ''' Undo/redo history for the background picture. Each step pairs a Bitmap with a path
        ''' string. Its element type is not Serializable and is not part of entireFileSaveStruct.
        ''' </summary>
        Public BackPicUndoRedo() As backPicOfUndoRedoStackType

        Public wotVal As Single
        Private clipModeValue As ClipboardMode
        Private colPrest As colourPresets
        ''' <summary>
        ''' Each colsPreset wraps a Color array, so palettes of different lengths can sit in one
        ''' array. colourPresets names three presets with the values 0 to 2.
        ''' </summary>
        Public colourPresetVals() As colsPreset
        ''' <summary>
        ''' One complete snapshot of the graph state, in the same shape as the values that
        ''' superRecType arrays hold.
        ''' </summary>
        Public globalCurrentEntireSavedRecord As entireFileSaveStruct
        Private zoomAmtMaxVal As Single

        Public tabForFrmED As tabForFrmED_details

        Public strNoDataEntered As String
        Public strNoBarData As String
        Public strNoPieData As String
        Public strNoLineData As String

        ''' <summary>
        ''' regStatusVal shares the numbers 1 and 2 with VersionStatus.budgetOnly and
        ''' VersionStatus.Std, so a numeric conversion between the two keeps those meanings.
        ''' regStatusVal.notReg, 0, has no VersionStatus counterpart.
        ''' </summary>
        Private regStatusValue As regStatusVal

        ''' <summary>
        ''' Pie slice geometry for a single entry. graphKingEntryType stores it in pieVals, which is
        ''' marked NonSerialized, so none of these values outlive a serialize round trip through an
        ''' entry. The field-level marks here matter only where PieValues is serialized directly.
        ''' </summary>
        <Serializable()> _
        Public Structure PieValues
            Public rect As RectangleF
            <NonSerialized()> _
            Public rectM_over As RectangleF
            Public startAngle As Single
            Public pieWidAngle As Single
            Public paintMe As Boolean
            Public pupPoint As PointF
            Public qValOfPupPoint As Short
            Public brushRect As RectangleF
        End Structure

        ''' <summary>
        ''' Per-record area-graph styling. The outline points in topLineOfRgnFTR are serialized, but
        ''' the Region and GraphicsPath built for drawing and hit testing are not, so they are
        ''' Nothing after loading.
        ''' </summary>
        <Serializable()> _
        Public Structure areaGraphDetails
            Public topLineOfRgnFTR() As PointF
            <NonSerialized()> _
            Public rgnFTR As Region
            Public curveTensionAmt As Single
            Public areaLineWidth As Short
            Public showLine As Boolean
            Public lineOfAreaOpac As Short
            <NonSerialized()> _
            Public areaPath As GraphicsPath
            Public topOfAreaOpac As Short
            Public bottomOfAreaOpac As Short
            Public topOfAreaContrast As Short
            Public bottomOfAreaContrast As Short
        End Structure

        ''' <summary>
        ''' Legend layout for a record's not-out and average-line items. For each item it keeps a
        ''' show flag, the text, the draw locations, the measured string size, and the width and
        ''' left offset of all of the item's elements.
        ''' </summary>
        <Serializable()> _
        Public Structure avgeNotOutDetails
            Public showNotOutInLegend As Boolean
            Public notOutInLegendTxt As String
            Public notOutStrLocate As Point
            Public notOutSqLocateCent As Point
            Public notOutSqLocateRgtJust As Point
            Public notOutInLegStrSize As Size
            Public notOutWidOfAllElementsForThisItm As Short
            Public leftFT_NotOutItem As Short
            Public WOAEF_NotOutItem As Short
            Public showAvgeLineInLegend As Boolean
            Public avgeLineInLegendTxt As String
            Public avgeLnInLegStrLocate As Point
            Public avgeLnInLegSqLocate As Point
            Public avgeLnInLegStrSize As Size
            Public avgeWidOfAllElementsForThisItm As Short
            Public leftFT_avgeItem As Short
            Public WOAEF_avgeItem As Short
        End Structure

        ''' <summary>
        ''' Background picture settings: gamma, opacity, saturation, size and offset, plus the inner
        ''' and outer margin colours and the not-out star colours. Every colour has a separate Short
        ''' alpha and a show flag. bmp and bmpSaveToFile are both serialized with the rest.
        ''' </summary>
        <Serializable()> _
        Public Structure backPicDetailsType
            Public gam As Single
            Public opac As Single
            Public saturat As Single
            Public sizeWidHei As Single
            Public offsetLeftTop As Point
            Public lockInnerToOuterMarginColours As Boolean
            Public innerColour As Color
            Public alphaForInnerColour As Short
            Public showInnerColour As Boolean
            Public outerMarginColour As Color
            Public alphaForOuterColour As Short
            Public showOuterColour As Boolean
            Public starColour As Color
            Public starAlpha As Short
            Public starCircleColour As Color
            Public starCirlceAlpha As Short
            Public widOfNotOutStar As Short
            Public notOutStarOffSet As Short
            Public posnOfStarTop As Boolean
            Public displayBackPic As Boolean
            Public backPicFileSaveLocStr As String
            Public bmp As Bitmap
            Public backPicFilePathIsFileFilePath As Boolean
            Public bmpSaveToFile As Bitmap
        End Structure

        ''' <summary>
        ''' Not marked Serializable. Putting it into any structure that is serialized would make
        ''' serialization fail.
        ''' </summary>
        Public Structure backPicOfUndoRedoStackType
            Public bmpBackPic As Bitmap
            Public backPicFileStr As String
        End Structure

        ''' <summary>
        ''' A bundle of bar settings. gCurDetails holds three of them, as stack, series and area,
        ''' one per grouped bar layout. Each bundle has its own set bounds with use flags, alphas,
        ''' contrasts, border settings, markers, labels, arrows, grid fill and shadow.
        ''' </summary>
        <Serializable()> _
        Friend Structure barDetailsType
            Public loSetVal As Double
            Public hiSetVal As Double
            Public useHiSetVal As Boolean
            Public useLoSetVal As Boolean
            Public alphaForBar1 As Short
            Public alphaForBar2 As Short
            Public contrastForBar1 As Short
            Public contrastForBar2 As Short
            Public gradientType As Short
            Public showBorderOfBarOrSlice As Boolean
            Public borderSliceOrBarAlpha As Short
            Public setBorderColourOfBarOrSliceToBarOrSliceColour As Boolean
            Public barOrSliceBorderColour As Color
            Public pieSliceBorderWidth As Short
            Public borderSliceOrBarContrast As Short
            Public barWidPerCent As Double
            Public sideDetails As graphKingSideType
            Public mrkBot() As graphKingLabelDetails
            Public mrkLeft() As graphKingLabelDetails
            Public mrkRight() As graphKingLabelDetails
            Public mrkTop() As graphKingLabelDetails
            Public mrkOnBrk() As graphKingLabelDetails
            Public seriesBoxGapToGap As Double
            Public firstOfSeriesInFront As Boolean
            Public percentOfSerBoxForBarWidth As Double
            Public perC_ofBarWidthForBarWidOfSerBar As Double
            Public barLid As barLidDetails
            Public label() As graphKingLabelDetails
            Public arrow() As graphKingArwDetails
            Public notDrawCrossLineOnAxisLines As Boolean
            Public gridLnsOVERlinsBarsShps As Boolean
            Public gridLnsNotPassThruBars As Boolean
            Public matchTopMrkColToBarCol As Boolean
            Public stackBotMrkOnBotOfStack As Boolean
            Public gridFill() As gridFillDetailsType
            Public shadow As shadowType
        End Structure

        <Serializable()> _
        Public Structure barLidDetails
            Public curveAmt As Single
            Public opac As Short
            Public contrast As Short
        End Structure

        ''' <summary>
        ''' Links one drawn brick, bar or fruit back to the entry it shows through RecordNum and
        ''' EntryNum. It also keeps the brick's rectangle and its positive and negative index
        ''' numbers. Stack, series and area groupings all hold arrays of this structure.
        ''' </summary>
        <Serializable()> _
        Public Structure brkBarOrFruitType
            Public RecordNum As Short
            Public EntryNum As Short
            Public brkOrBarRect As RectangleF
            Public positiveIndexNum As Short
            Public negativeIndexNum As Short
            Public drawOutlineForHtchDialogue As Boolean
            Public rankNum As Short
            Public fruitOrbarNum As Short
        End Structure

        ''' <summary>
        ''' The values are explicit and not in declaration order. bmp is listed second but equals 3,
        ''' and png equals 2. Any code that stores or compares the numbers must use these values,
        ''' not positions in the list.
        ''' </summary>
        Public Enum ClipboardMode
            emf = 1
            bmp = 3
            png = 2
            jpg = 5
            gif = 4
        End Enum

        Public Enum colourPresets
            greens = 0
            pink_Purples = 1
            Standard = 2
        End Enum

        Public Structure colsPreset
            Public colours() As Color
        End Structure

        ''' <summary>
        ''' Date-label layout. The day name, day number, month and year are each a Short, with a
        ''' flag to start each part on a new line. swapDayAndMonth reverses the order, and each
        ''' spcAft field is the spacing after a part.
        ''' </summary>
        <Serializable()> _
        Friend Structure dateFormatStructType
            Public dayName As Short
            Public dayNameNewLine As Boolean
            Public dayNum As Short
            Public dayNumNewLine As Boolean
            Public month As Short
            Public monthNewLine As Boolean
            Public year As Short
            Public swapDayAndMonth As Boolean
            Public spcAftDayName As Short
            Public spcAftDayNum As Short
            Public spcAftMonth As Short
        End Structure

        ''' <summary>
        ''' A whole-graph snapshot. The records, the line-graph labels, markers and arrows, the
        ''' stack, series and area groupings, the legends, side and background details, the hi/lo
        ''' bounds, the styles, the current record, the size, the location, the date format, the
        ''' units and the current details are all gathered here. idStr and versNum travel with the
        ''' data. Any module-level setting left out of this structure is not part of a snapshot.
        ''' </summary>
        <Serializable()> _
        Public Structure entireFileSaveStruct
            Public gR_save() As graphKingRecordType
            Public g_saveMrkBottomForLineGraph() As graphKingLabelDetails
            Public g_saveMrkLeftForLineGraph() As graphKingLabelDetails
            Public g_saveMrkRightForLineGraph() As graphKingLabelDetails
            Public g_saveMrkTopForLineGraph() As graphKingLabelDetails
            Public g_saveLabelForLineGraph() As graphKingLabelDetails
            Public g_saveArwForLineGraph() As graphKingArwDetails
            Public g_saveStackBarGraph() As graphKingStackType
            Public g_saveSeriesBarGraph() As graphKingSeriesType
            Public g_saveAreaGraph() As graphKingAreaGraphType
            Public g_saveLeg() As graphKingLegendManagerType
            Public g_saveStackLeg() As graphKingLegendManagerType
            Public g_saveSeriesLeg() As graphKingLegendManagerType
            Public g_saveAreaLeg() As graphKingLegendManagerType
            Public g_saveSideDetails As graphKingSideType
            Public g_saveBackPicDetails As backPicDetailsType
            Public hiLoDateDetails As hiLoDateDetailsType
            Public isCricketGraph As Boolean
            Public isHatchGraph As Boolean
            Public gStyleVal As GraphKind
            Public gBarStyleVal As BarStyle
            Public gCurRec As Short
            Public gGraphSize As Size
            Public picGraphLocateVal As Point
            Public idStr As String
            Public versNum As Single
            Public gSaveColourArrID As Short
            Public gSaveBackColourForLineGraph As Color
            Public g_dateFormatStruct As dateFormatStructType
            Public g_unitOfMeas As unitOfM
            Public gD_gCurDetails As gCurDetails
            Public g_gridFillForLineGraph() As gridFillDetailsType
            Public gD_lineShadow As shadowType
        End Structure

        <Serializable()> _
        Public Enum BarStyle
            Regular = 0
            Stack = 1
            Series = 2
            Area = 3
        End Enum

        ''' <summary>
        ''' Const members belong to the type, so TopGapValue can be read as gConstants.TopGapValue
        ''' without an instance.
        ''' </summary>
        Public Structure gConstants
            Public Const TopGapValue As Double = 0.035
            Public boo As Boolean
        End Structure

        ''' <summary>
        ''' Settings that apply to the graph as a whole. bottomMrksMoveToMidPt, topMrksMoveToMidPt,
        ''' hideLastBottomMrk and hideLastTopMrk appear both here and inside midMrkArea, so the two
        ''' copies must be kept in step wherever both are read. excludeRectForTotalsGraph is not
        ''' serialized.
        ''' </summary>
        <Serializable()> _
        Public Structure gCurDetails
            Public dateGraph As Boolean
            Public curOpenFile As String
            Public numDecimalPlacesForValuesRange As Short
            Public bottomMrksMoveToMidPt As Boolean
            Public topMrksMoveToMidPt As Boolean
            Public hideLastBottomMrk As Boolean
            Public hideLastTopMrk As Boolean
            Public useLoXValSetByNUDForLineGraph As Boolean
            Public useHiXValSetByNUDForLineGraph As Boolean
            Public loSetXValForLnGrph As Double
            Public hiSetXValForLnGrph As Double
            Public leftAxisAtXEqZero As Boolean
            Public botAxisAtYEqZero As Boolean
            Public stack As barDetailsType
            Public series As barDetailsType
            Public area As barDetailsType
            Public midMrkArea As midMrkDetailsType
            <NonSerialized()> _
            Public excludeRectForTotalsGraph() As RectangleF
            Public lineShadow As shadowType
        End Structure

        ''' <summary>
        ''' Tracks the current entry, record, label, arrow and marker, and the side that marker is
        ''' on. Lbl, Arw and Mrk are Short, while the record and entry numbers are Long.
        ''' </summary>
        Public Structure gCurType
            Public EntryNum As Long
            Public RecordNum As Long
            Public Lbl As Short
            Public Arw As Short
            Public Mrk As Short
            Public Side As mrkSideVal
        End Structure

        <Serializable()> _
        Public Enum GraphKind
            TotalsLine = 0
            Bar = 1
            Pie = 2
        End Enum

        ''' <summary>
        ''' One area-graph column for a date or x value. curTotOfIncsFTT is not serialized, so it is
        ''' zero after loading and must be recomputed before use.
        ''' </summary>
        <Serializable()> _
        Friend Structure graphKingAreaGraphType
            Public dateVal As Date
            Public xValue As Double
            Public xAxisValOfTree As Double
            Public fruitDetails() As brkBarOrFruitType
            <NonSerialized()> _
            Public curTotOfIncsFTT As Double
        End Structure

        ''' <summary>
        ''' An arrow between a head point and a tail point, optionally curved or bent, with line
        ''' caps described by lineStopType. arwPen and the gun-sight flags are not serialized. The
        ''' width, style, colour and translucency needed to recreate the pen are kept.
        ''' </summary>
        <Serializable()> _
        Friend Structure graphKingArwDetails
            Public hdLocate As Point
            Public tlLocate As Point
            Public colour As Color
            Public translucentVal As Double
            <NonSerialized()> _
            Public drawHeadGunSight As Boolean
            <NonSerialized()> _
            Public drawTailGunSight As Boolean
            Public lineWidth As Single
            Public lineStyle As Short
            Public twoPointBend As Boolean
            Public bezValue As Double
            Public isClockWiseVal As Boolean
            Public tailEndLineStyle As lineStopType
            Public headEndLineStyle As lineStopType
            Public linPts() As PointF
            <NonSerialized()> _
            Public arwPen As Pen
            Public isCurveArw As Boolean
            Public isHorizSq As Boolean
            Public LockTailValsToHeadVals As Boolean
            Public dashEdge As DashCap
        End Structure

        ''' <summary>
        ''' One data point of a record. Its date or x value, increment, running total, not-out
        ''' state, average and text are serialized. Every region, path, rectangle and the pie
        ''' geometry are marked NonSerialized and must be rebuilt before drawing or hit testing
        ''' after a load. Note that rtfText is also not serialized, while text is.
        ''' </summary>
        <Serializable()> _
        Friend Structure graphKingEntryType
            Public dateVal As Date
            Public Xax_Val As Double
            Public incVal As Double
            Public total As Double
            Public NotOut As Boolean
            Public NumOfNotOuts As Long
            Public Average As Double
            Public text As String
            <NonSerialized()> _
            Public rtfText As String
            <NonSerialized()> _
            Public gdip As GK_entryGDIplusDetails
            Public barColour As Color
            <NonSerialized()> _
            Public totalOfPositiveEnts As Double
            <NonSerialized()> _
            Public pieRgnM_over As Region
            <NonSerialized()> _
            Public pieRgnPaint As Region
            <NonSerialized()> _
            Public pieRgnBasePth As GraphicsPath
            <NonSerialized()> _
            Public drawAndFillPiePath As GraphicsPath
            <NonSerialized()> _
            Public barM_OverRect As RectangleF
            <NonSerialized()> _
            Public barM_OverBaseSize As RectangleF
            <NonSerialized()> _
            Public barRect As RectangleF
            <NonSerialized()> _
            Public linePtRect_mOver As Rectangle
            <NonSerialized()> _
            Public linePtRect As Rectangle
            <NonSerialized()> _
            Public linePtRgn As Region
            <NonSerialized()> _
            Public linePtPth As GraphicsPath
            <NonSerialized()> _
            Public pieVals As PieValues
            Public hasAnchLbl As Boolean
            Public hatchNum As Short
            <NonSerialized()> _
            Public drawOutlineForHtchDialogue As Boolean
            <NonSerialized()> _
            Public zoom As Single
            Public UDC As Long
            Public legBarItem() As graphKingLegendItemType
            Public legPieItem() As graphKingLegendItemType
            <NonSerialized()> _
            Public isTopOfStack As Boolean
            Public mrkTOSerB() As graphKingLabelDetails
            Public mrkOnBrk() As graphKingLabelDetails
            <NonSerialized()> _
            Public brkOrTsobNum As Short
            <NonSerialized()> _
            Public grpLabelForYYYY As String
        End Structure

        Friend Structure graphKingGlobalType
            Public strTitleBar As String
        End Structure

        <Serializable()> _
        Public Structure graphKingGraphStyleType
            Public bar As Boolean
            Public totalsLine As Boolean
            Public pie As Boolean
        End Structure

        ''' <summary>
        ''' Shared by labels and markers on every side and for pie slices. Unlike the legend
        ''' manager, it stores both fntStyle and the separate bold, italics and underline flags, so
        ''' the two must be kept consistent. The cross-line Pen is not serialized, but its width,
        ''' colour, translucency, dash cap and dash style are.
        ''' </summary>
        <Serializable()> _
        Friend Structure graphKingLabelDetails
            Public locate As PointF
            Public drawStrLocate As Point
            Public borderRect As Rectangle
            Public txt As String
            Public allignVal As strAllignmentEnum
            Public colour As Color
            Public translucentVal As Double
            Public rotateAngle As Double
            Public dateValue As Date
            Public xAxisValue As Double
            Public yAxisValue As Double
            Public strSize As Size
            Public fntSize As Single
            Public fntStyle As FontStyle
            Public boldFont As Boolean
            Public italicsFont As Boolean
            Public underlineFont As Boolean
            <NonSerialized()> _
            Public drawBorderRect As Boolean
            Public sqDrawlabelSq As Boolean
            Public sqLabelSqOffSet As Short
            Public sqLabelSqColour1 As Color
            Public sqLabelSqColour1Alpha As Short
            Public sqLabelBorderRect As Rectangle
            Public blurt As mrkSideVal
            Public showCrossLineForMrk As Boolean
            <NonSerialized()> _
            Public mrkPenForCrossLine As Pen
            Public mrkPenForCrossLineWid As Double
            Public mrkPenColour As Color
            Public mrkPenTranslucentVal As Double
            Public mrkPenDashEdge As DashCap
            Public mrkPenDashStyle As DashStyle
            Public mrkCrossLinePts() As PointF
            Public mrkIsHidden As Boolean
            Public xOffSet As Short
            Public yOffSet As Short
            Public notchVal As Short
            Public isAnchored As Boolean
            Public anchorEntry As recEntType
            Public anchorDate As Date
            Public anchorXVal As Double
            Public roundedLblRect As Boolean
            Public fontName As String
            Public colOfMrkIsColOfBar As Boolean
            Public contrastOfMrkTopOrBot As Short
            Public borderOfLblOrMrkShow As Boolean
            Public borderWidth As Short
            Public borderColour As Color
            Public borderOpacity As Short
            Public mrkIsLastAndNotRqd As Boolean
            Public distFromRadiusToPieMrkLocate As Short
            Public pieMrkAngleOffSetVal As Short
            Public outFromRadiusNotIn As Boolean
            Public isPopulatedMrk As Boolean
        End Structure

        ''' <summary>
        ''' One legend entry with its sample-square position, text, measured size, show flag, rank
        ''' and brick layout. graphType records which kind of graph the item belongs to.
        ''' </summary>
        <Serializable()> _
        Friend Structure graphKingLegendItemType
            Public sqLocate As Point
            Public txt As String
            Public strSize As Size
            Public barOrPieRect As Rectangle
            Public clearCrossLines As Boolean
            Public showInLeg As Boolean
            Public rankNum As Short
            Public dateVal As Date
            Public legBrk As legendBrickDetails
            Public WOAEFTI As Short
            Public leftFTI As Short
            Public graphType As GraphKind
            Public brkNum As Short
            Public lineName As String
        End Structure

        ''' <summary>
        ''' Layout and appearance for a whole legend. Column lefts, row tops and widest bricks are
        ''' stored per column or row in arrays. Font settings are held as separate flags and
        ''' combined in fntStyle. numItemsInLeg is not serialized and reads zero after loading.
        ''' </summary>
        <Serializable()> _
        Public Structure graphKingLegendManagerType
            Public showLegend As Boolean
            Public avgeLegItem() As graphKingLegendItemType
            Public notOutLegItem() As graphKingLegendItemType
            Public locateCentrePt As Point
            Public rotateAngle As Short
            Public size As Size
            Public sqSizeForEachItem As Size
            Public legColLeft() As Short
            Public legRowTop() As Short
            Public gapBrkToBrk As Size
            Public gapBrksToLegBorder As Short
            Public gapExampSqToTxt As Short
            Public numberOfColsInThisLeg As Short
            Public numberOfRowsInThisLeg As Short
            Public widestBrkOfThisCol() As Short
            Public fntSize As Single
            Public fntBold As Boolean
            Public fntItalics As Boolean
            Public fntUnderline As Boolean
            Public fntAlpha As Short
            Public fnt_Name As String
            Public colourOfTxt As Color
            Public setFontColourToLineColour As Boolean
            Public backColour As Color
            Public backColourAlpha As Short
            Public showBorder As Boolean
            Public showBackGrnd As Boolean
            Public borderColour As Color
            Public borderPenAlpha As Short
            Public borderLineWidth As Short
            Public horizTxtOffSet As Short
            Public heiOfExampSqRatio As Single
            Public lineExmpPenWid As Single
            Public multColourBandRatio As Single
            Public verticalBandsFitLineSpace As Boolean
            Public borderRect As RectangleF
            Public widOfLinExampSqRatio As Single
            Public addNewItemsToLegOnEnter As Boolean
            Public pieItemsShowAsPieSlice As Boolean
            Public graphTyp As GraphKind
            Public barTyp As BarStyle
            Public hideLineShpIfAny As Boolean
            <NonSerialized()> _
            Public numItemsInLeg As Short

            ''' <summary>
            ''' The legend's font style, as fntBold, fntItalics and fntUnderline hold it.
            ''' </summary>
            Public ReadOnly Property fntStyle() As FontStyle
                Get
                    ' Starts from Regular (0) and ORs in one flag per set Boolean. For example,
                    ' fntBold and fntUnderline both True give Bold Or Underline, which is 1 Or 4 =
                    ' 5. Strikeout is never produced.
                    fntStyle = FontStyle.Regular
                    If fntBold Then fntStyle = fntStyle Or FontStyle.Bold
                    If fntItalics Then fntStyle = fntStyle Or FontStyle.Italic
                    If fntUnderline Then fntStyle = fntStyle Or FontStyle.Underline
                End Get
            End Property
        End Structure

        <Serializable()> _
        Friend Structure graphKingLineDetailsType
            Public showLine As Boolean
            Public colour As Color
            Public width As Single
            Public alpha As Short
            Public curveAmt As Single
        End Structure

        ''' <summary>
        ''' Per-series data and styling. It holds the entries, the legend items and managers for
        ''' each graph kind, the bar and pie labels, markers and arrows, and the line, area, pie and
        ''' colour-style settings. The colour is kept twice: once as a Long and once as an ARGB
        ''' Color. The line points, pie centre, hi/lo averages and scale factors are not serialized.
        ''' </summary>
        <Serializable()> _
        Public Structure graphKingRecordType
            Public gE() As graphKingEntryType
            Public legLineItem() As graphKingLegendItemType
            Public legStackItem() As graphKingLegendItemType
            Public legSeriesItem() As graphKingLegendItemType
            Public legAreaItem() As graphKingLegendItemType
            Public legBarMgr() As graphKingLegendManagerType
            Public legPieMgr() As graphKingLegendManagerType
            Public name As String
            Public colour As Long
            Public colourARGB As Color
            Public lineColourAlpha As Short
            Public ptFillColour As Color
            Public ptFillBrushAlpha As Short
            Public backColourForPieGraph As Color
            Public backColourForBarGraph As Color
            Public matchFillShpColToLnShp As Boolean
            Public matchFillAlphaToLnAlpha As Boolean
            Public drawShpOutLine As Boolean
            Public active As Boolean
            Public todayRec As Long
            Public topIndex As Long
            Public hiIncVal As Double
            Public loIncVal As Double
            Public showAvgeLine As Boolean
            <NonSerialized()> _
            Public hiAvgeVal As Double
            <NonSerialized()> _
            Public loAvgeVal As Double
            <NonSerialized()> _
            Public superHiVal As Double
            <NonSerialized()> _
            Public superLoVal As Double
            Public hiSetIncVal As Double
            Public loSetIncVal As Double
            Public daysB4 As Integer
            Public daysAfter As Integer
            Public useHiSetIncVal As Boolean
            Public useLoSetIncVal As Boolean
            Public hiTotalVal As Double
            Public loTotalVal As Double
            Public lineWidth As Single
            Public lineStyle As DashStyle
            Public cardinalSplineTension As Single
            Public startLineStyle As LineCap
            Public endLineStyle As LineCap
            Public dashCap As DashCap
            <NonSerialized()> _
            Public linePoints() As PointF
            Public linePointShapeSize As Short
            Public linePointShapeNumber As Short
            Public avgeLinePoints() As PointF
            Public labelForBarGraph() As graphKingLabelDetails
            Public labelForPieGraph() As graphKingLabelDetails
            Public mrkRightForBarGraph() As graphKingLabelDetails
            Public mrkLeftForBarGraph() As graphKingLabelDetails
            Public mrkTopForBarGraph() As graphKingLabelDetails
            Public mrkBottomForBarGraph() As graphKingLabelDetails
            Public mrkForPieSlice() As graphKingLabelDetails
            Public arwForBarGraph() As graphKingArwDetails
            Public arwForPieGraph() As graphKingArwDetails
            <NonSerialized()> _
            Public pieCentre As Point
            Public pieRect As Rectangle
            <NonSerialized()> _
            Public pieRectM_over As Rectangle
            <NonSerialized()> _
            Public avgeLineLeftLineStop As lineStopType
            <NonSerialized()> _
            Public avgeLineRightLineStop As lineStopType
            <NonSerialized()> _
            Public incUnitsPerGraphHeight As Double
            Public barWidPerCent As Double
            Public sideDetails As graphKingSideType
            Public avgeLn As graphKingLineDetailsType
            Public hideShpsWithOutAnchLbls As Boolean
            Public aNOD As avgeNotOutDetails
            Public alphaForBar1 As Short
            Public alphaForBar2 As Short
            Public barOrSliceBorderColour As Color
            Public gradientType As Short
            Public showBorderOfBarOrSlice As Boolean
            Public setBorderColourOfBarOrSliceToBarOrSliceColour As Boolean
            Public pieSliceBorderWidth As Short
            Public pieStartAngle As Short
            Public leg_ExampIsPieSlice As Boolean
            Public contrastForBar1 As Short
            Public contrastForBar2 As Short
            Public colourArrID As Short
            Public borderSliceOrBarContrast As Short
            Public borderSliceOrBarAlpha As Short
            Public notDrawCrossLineForZeroY_ValBarGraph As Boolean
            Public noPtFill As Boolean
            Public matchTopMrkColToBarCol As Boolean
            Public matchBotMrkColToBarCol As Boolean
            Public mrkFontColourIsSliceColour As Boolean
            Public mrkBorderColourIsSliceColour As Boolean
            Public rankNum As Short
            Public hatchNumOfRec As Short
            Public drawOutlineForHtchDialogueForRec As Boolean
            Public areaGrph As areaGraphDetails
            Public barLid As barLidDetails
            Public gridLnsOVERBarsOfBarGraph As Boolean
            Public gridLnsNotPassThruBars As Boolean
            Public pieDetails As pieDetailsType
            Public focusScaleVal As Single
            Public lineArea As lineAreaDetailsType
            Public gridFill() As gridFillDetailsType
            Public lineShading As lineShadingDetailsType
            Public lineMultiColour As lineMultiColourDetailsType
            Public lineBlendColour As lineBlendDetailsType
            Public lineColourStyle As lineColourStyleEnum
        End Structure

        ''' <summary>
        ''' One series box for a date or x value, holding a bar for each contributing entry and the
        ''' rectangle of the whole box.
        ''' </summary>
        <Serializable()> _
        Friend Structure graphKingSeriesType
            Public dateVal As Date
            Public xValue As Double
            Public barOfSeries() As brkBarOrFruitType
            Public boxRectOfSeriesBox As RectangleF
        End Structure

        ''' <summary>
        ''' Axis-side and 3D wall settings. showSide holds one Boolean per side. The wall and floor
        ''' point arrays are not serialized and must be rebuilt from angle and depth.
        ''' </summary>
        <Serializable()> _
        Friend Structure graphKingSideType
            Public showSide() As Boolean
            Public colour As Color
            Public widthOfSdLn As Single
            Public alphaSdLn As Short
            Public axisRect As RectangleF
            Public angle As Short
            Public depth As Single
            Public is3d As Boolean
            <NonSerialized()> _
            Public leftWallPts() As PointF
            <NonSerialized()> _
            Public floorPts() As PointF
            Public axisInteriorShow As Boolean
            Public axisInteriorColour As Color
            Public axisInteriorOpac As Short
            Public axisExteriorShow As Boolean
            Public axisExteriorColour As Color
            Public axisExteriorOpac As Short
            Public leftWallShow As Boolean
            Public leftWallColour As Color
            Public leftWallOpac As Short
            Public floorShow As Boolean
            Public floorColour As Color
            Public floorOpac As Short
            Public lockExtAndInteriorVals As Boolean
        End Structure

        ''' <summary>
        ''' One stacked column. Positive and negative increments are totalled separately, so bricks
        ''' above and below zero can stack in opposite directions from the axis.
        ''' </summary>
        <Serializable()> _
        Friend Structure graphKingStackType
            Public dateVal As Date
            Public xValue As Double
            Public brick() As brkBarOrFruitType
            Public totalOfIncsPositive As Double
            Public totalOfIncsNegative As Double
            Public rectOfStack As RectangleF
        End Structure

        Public Enum graphRenderAction
            toScreen = 1
            metafile = 2
            print = 3
        End Enum

        ''' <summary>
        ''' Wraps one polygon's points so that gridFillDetailsType can hold several polygons of
        ''' different lengths.
        ''' </summary>
        <Serializable()> _
        Friend Structure grdPolyPts
            Public gridPolygonPts() As PointF
        End Structure

        ''' <summary>
        ''' The per-item grid fill settings are serialized. The computed grid polygons are not, and
        ''' are empty after loading.
        ''' </summary>
        <Serializable()> _
        Friend Structure gridFillDetailsType
            Public gridFill_ItemSettings() As gridItemDetailsType
            <NonSerialized()> _
            Public gridPolygons() As grdPolyPts
        End Structure

        <Serializable()> _
        Friend Structure gridItemDetailsType
            Public show As Boolean
            Public colour As Color
            Public opac As Short
        End Structure

        ''' <summary>
        ''' Not Serializable, so it is only a working value. It holds a record's first and last
        ''' positive date and x value, its lowest increment above zero and its highest increment,
        ''' along with flags for a record with nothing above zero and for an empty record.
        ''' </summary>
        Friend Structure hiLo1stLstOfPieType
            Public firstPositiveDateOfPie As Date
            Public lastPositiveDateOfPie As Date
            Public lowestIncValOverZero As Double
            Public highestIncValOfPie As Double
            Public noneOverZero As Boolean
            Public emptyRec As Boolean
            Public firstPositiveXValOfPie As Double
            Public lastPositiveXValOfPie As Double
        End Structure

        ''' <summary>
        ''' The saved form of the module-level hi/lo totals and date settings. The date bounds
        ''' oSetLoDate, oSetHiDate, oHiDate and oLoDate exist only here.
        ''' </summary>
        <Serializable()> _
        Public Structure hiLoDateDetailsType
            Public gHiSetTotVal As Double
            Public gUseHiOfGraphTotVal As Boolean
            Public gLoSetTotVal As Double
            Public gUseLoOfGraphTotVal As Boolean
            Public gSetLastDateForTotLine As Date
            Public gUseLastDateOfGraphTotVal As Boolean
            Public oSetLoDate As Date
            Public oUseSetLoDate As Boolean
            Public oSetHiDate As Date
            Public oUseSetHiDate As Boolean
            Public oHiDate As Date
            Public oLoDate As Date
            Public oDaysB4 As Integer
            Public oDaysAfter As Integer
        End Structure

        ''' <summary>
        ''' Point shape numbers from 0 (none) to 11.
        ''' </summary>
        Public Enum inPtShp
            none = 0
            square = 1
            circle = 2
            diamond = 3
            fourPtStar = 4
            fivePtStar = 5
            sixPtStar = 6
            eightPtStar = 7
            triangPtUp = 8
            triangPtDown = 9
            upperNum = 10
            notOutStar = 11
        End Enum

        ''' <summary>
        ''' Stored as a Byte, so the values can only range from 0 to 255.
        ''' </summary>
        Public Enum legItemType As Byte
            totalsLnWShp = 0
            avgeLine = 1
            notOutStar = 2
            barOrPieColour = 3
        End Enum

        <Serializable()> _
        Public Structure legendBrickDetails
            Public brickWidth As Short
            Public strLeft As Short
            Public strTop As Short
            Public legItmNum As Short
            Public recOrEntNumber As Short
            Public rowNum As Short
            Public colNum As Short
        End Structure

        ''' <summary>
        ''' Fill under a line. The path, its left and right edges and the exclusion rectangles are
        ''' computed and not serialized. The sub-zero colour and opacity settings are used when
        ''' useDifnColourBelowZero is set.
        ''' </summary>
        <Serializable()> _
        Public Structure lineAreaDetailsType
            Public showLineArea As Boolean
            Public topOfAreaOpac As Short
            Public bottomOfAreaOpac As Short
            Public topOfAreaContrast As Short
            Public bottomOfAreaContrast As Short
            Public areaBorderLineIndex As Short
            Public borderWithYAxisLine As Boolean
            Public yEqsZeroForXAxArea As Boolean
            Public areaWidEqWidOfLine As Boolean
            <NonSerialized()> _
            Public pthForThisLine As GraphicsPath
            <NonSerialized()> _
            Public leftEdgeOfPth As Single
            <NonSerialized()> _
            Public rightEdgeOfPth As Single
            <NonSerialized()> _
            Public leftExclRect As Rectangle
            <NonSerialized()> _
            Public rightExclRect As Rectangle
            <NonSerialized()> _
            Public leftExclRgnRqd As Boolean
            <NonSerialized()> _
            Public rightExclRgnRqd As Boolean
            Public useDifnColourBelowZero As Boolean
            Public subZColour As Color
            Public subZtopOfAreaOpac As Short
            Public subZbottomOfAreaOpac As Short
            Public subZtopOfAreaContrast As Short
            Public subZbottomOfAreaContrast As Short
        End Structure

        <Serializable()> _
        Public Structure lineBlendDetailsType
            Public blendColour() As Color
            Public numColoursUBound As Short
            Public widthValue As Single
            Public isTileBlend As Boolean
            Public angleOfBlend As Short
            Public opacOfLineAreaBlend As Short
        End Structure

        ''' <summary>
        ''' graphKingRecordType holds this choice in lineColourStyle, next to the lineMultiColour,
        ''' lineShading and lineBlendColour settings.
        ''' </summary>
        Public Enum lineColourStyleEnum
            regular = 0
            multiColour = 1
            shaded = 2
            blended = 3
        End Enum

        <Serializable()> _
        Public Structure lineMultiColourDetailsType
            Public is2ColNot3 As Boolean
            Public colour2 As Color
            Public colour3 As Color
            Public horizNotBanded As Boolean
            Public widthOfBand As Single
        End Structure

        <Serializable()> _
        Public Structure lineShadingDetailsType
            Public isTubular As Boolean
            Public startVal As Short
            Public endVal As Short
        End Structure

        ''' <summary>
        ''' A line end for arrows and the average line. arwCap is not serialized, so the
        ''' AdjustableArrowCap is Nothing after loading, while its shape, size, width and solid flag
        ''' are kept.
        ''' </summary>
        <Serializable()> _
        Public Structure lineStopType
            Public IDnum As Short
            Public shape As Short
            Public size As Single
            Public width As Single
            Public solidArw As Boolean
            <NonSerialized()> _
            Public arwCap As AdjustableArrowCap
        End Structure

        <Serializable()> _
        Friend Structure midMrkDetailsType
            Public bottomMrksMoveToMidPt As Boolean
            Public topMrksMoveToMidPt As Boolean
            Public hideLastBottomMrk As Boolean
            Public hideLastTopMrk As Boolean
        End Structure

        ''' <summary>
        ''' The values are not contiguous. a_Label is -1 and z_All is 4, sitting between top (3) and
        ''' pieMrk (5). Code that loops over the sides or uses these values as array indexes must
        ''' allow for that. gCurType.Side and graphKingLabelDetails.blurt hold this type.
        ''' </summary>
        Public Enum mrkSideVal
            bottom = 0
            left = 1
            right = 2
            top = 3
            z_All = 4
            a_Label = -1
            pieMrk = 5
            onBrk = 6
        End Enum

        ''' <summary>
        ''' pieRegion is not serialized. The shading style, donut flag and percentage, and shadow
        ''' are kept.
        ''' </summary>
        <Serializable()> _
        Public Structure pieDetailsType
            Public shadingStyleForPie As pieShadingStyle
            Public donutNotSolidPie As Boolean
            Public donutPerCent As Single
            Public shadowDetails As shadowType
            <NonSerialized()> _
            Public pieRegion As Region
        End Structure

        Public Enum pieShadingStyle
            donutShading = 0
            focusScales = 1
            centred = 2
            topDown = 3
        End Enum

        ''' <summary>
        ''' The Short record and entry pair used for label anchors and the undo/redo cursor. It is
        ''' narrower than the Long pair in gCurType.
        ''' </summary>
        <Serializable()> _
        Public Structure recEntType
            Public RecordNum As Short
            Public EntryNum As Short
        End Structure

        Public Enum regStatusVal
            notReg = 0
            budgetOnly = 1
            std = 2
        End Enum

        Public Structure rowColCountType
            Public row As Short
            Public col As Short
        End Structure

        Public Enum rsnEdDetails
            axisLineLoc = 0
            avgeLine = 1
            pieSizeLocAngle = 2
            borderOfPieBarAndBarWid = 3
            shading = 4
        End Enum

        ''' <summary>
        ''' offSet is the shadow's displacement as a Size, and focus and blackness shape its fade.
        ''' Pie details, line shadows and bar settings each hold one of these.
        ''' </summary>
        <Serializable()> _
        Friend Structure shadowType
            Public showShadow As Boolean
            Public offSet As Size
            Public focus As Single
            Public blackness As Short
        End Structure

        Public Enum strAllignmentEnum
            left = 0
            topCentre = 1
            right = 2
            bottomCentre = 3
            middleCentre = 4
            pieQ_TopRight = 5
            pieQ_BotRight = 6
            pieQ_BotLeft = 7
            pieQ_TopLeft = 8
        End Enum

        ''' <summary>
        ''' Pairs a snapshot array with an IDnum. The module-level superRec array holds these.
        ''' </summary>
        Public Structure superRecType
            Public entRec() As entireFileSaveStruct
            Public IDnum As Short
        End Structure

        Public Enum tabForFrmED_details
            none = 0
            tabBarSliceBorder = 1
            tabBarSliceShading = 2
            tabAxisLineValues = 3
            tabAvgeLine = 4
            tabAxisLocation = 5
        End Enum

        Public Structure undoStackType
            Public topOfStackRtfStr As String
            Public currPosnPtr As Short
            Public earliestUndoStreamNum As Short
            Public latestUndoStreamNum As Short
        End Structure

        Public Enum unitOfM
            pixels = 0
            inches = 1
            centimeters = 2
        End Enum

        Public Structure upperLowerType
            Public upper As Short
            Public lower As Short
        End Structure

        ''' <summary>
        ''' There is no member with the value 0, which is the default of any VersionStatus variable,
        ''' so an unassigned one matches neither budgetOnly nor Std.
        ''' </summary>
        Public Enum VersionStatus
            budgetOnly = 1
            Std = 2
        End Enum

    End Module

End Namespace
