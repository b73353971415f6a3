' Stands in for the maker's control library: the designer enumerations of its controls and the small
' enumerations of TELTANORSystem.ConstantsAndStructures, with every spelling the program uses.

Namespace TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations

    Public Enum DATA_FORM_MODE
        CREATE
        DATA_FIND_MODE
        DATA_FORM_MODE_VIEW_RECORD
        ExistingData
        FormAdd
        MODE_FIND
        [None]
        Normal
        QUERY
        READ_ONLY
        SEARCH_MODE
        ViewMode
    End Enum

    Public Enum GENDERINFO
        Unspecified
    End Enum

    ''' <summary>Reply status of a server message (MessageHeaderNET.strStatus).</summary>
    Public Enum ServerStatus
        MH_ACTION_FAIL = 4
        MH_ACTION_SUCCESS = 3
        MH_MORE_HR = 1
        MH_MORE_RECS = 2
    End Enum

    ''' <summary>Where a control's caption label sits. The designers use many spellings for few places:
    ''' 0 left of the control, 1 above it, 2 no caption, 3 right of it, 4 below it (the QSS twin uses the same numbers).</summary>
    Public Enum TELTANORCaptionlabelPosition
        Above = 1
        AutoSizeDefined = 0
        BottomCenter = 4
        CaptionLabelBeginning = 0
        CaptionLabelPosition_Top = 1
        CLP_BOTTOM_LEFT = 4
        ControlCenterLeft = 0
        [Default] = 0
        Default_Position = 0
        Default_value = 0
        enmLeft = 0
        Justified = 0
        LabelToTheLeft = 0
        Left = 0
        LeftAndCenter = 0
        LeftBottomOf = 4
        LeftCenter = 0
        LeftLabel = 0
        LeftMiddle = 0
        LeftOfControl = 0
        LeftOrAbove = 0
        LeftOrTop = 0
        LeftPreferred = 0
        LeftTop = 0
        LeftVerticallyCentered = 0
        MiddleLeft = 0
        MyDefault = 0
        NextToLeft = 0
        nocaption = 2
        [None] = 2
        North = 1
        NoSet = 0
        NotDefined = 0
        NotSet = 0
        [Off] = 2
        ON_LEFT = 0
        PositionLeft = 0
        qAudomatic = 0
        qCLP_Left = 0
        qCMLeft = 0
        qcpFarWest = 0
        qlpLeft = 0
        qpUnSpecified = 0
        qQCPcaptionLabelLeftOfControl = 0
        RightCentered = 3
        TELTANOR_CAPTION_POSITION_LEFT = 0
        TELTANORCaptionlabelPosition_Left = 0
        TELTANORCaptionlabelPositionDEFAULT = 0
        TELTANORLabelLeft = 0
        TELTANORLabelLeft_AutoAlign = 0
        TELTANORLblPositionLeft = 0
        TELTANORLeft = 0
        TELTANORNoCaptionLabel = 2
        Top = 1
        Top_Center = 1
        TOP_LEFT = 1
        TopCenter = 1
        TopLeft = 1
        valueLeftOfCaption = 0
        WestOrLeft = 0
        xLeft = 0
        zNone = 2
    End Enum

    Public Enum TELTANORControlGrowToFitSpecs
        [All]
        AllowControlGrowButAlsoAutoShrink
        AsNeeded
        Bidirectional
        Both
        BothAddNewOption
        BothGrow
        BothIfAllowed
        CompleteDisplay
        [Default]
        Default_value
        Disabled
        doesnotgrow
        DoNotGrowDoNotShrink
        DontGrow
        Down
        enmNone
        [Erase]
        Grow
        GrowAndCenter
        GrowMask
        GrowNone
        GrowOnEmpty
        GrowOnRight
        GrowOnValueLargerThanControl
        grows
        GrowToLeft
        GrowToMaxWidth
        GrowToRight
        gtf_ControlOnly
        Height
        IgnoreVerticalGrowth
        LeftAndRight
        Manual
        Never
        NoGrow
        NoGrowth
        [None]
        [Nothing]
        [Off]
        qAuto
        qFitNone
        qGrowToRightOnly
        qGRW_NO_GROW_TO_FIT
        qGTFSno
        qpNone
        qstgtfGrowToRight
        ResizeControl
        RightEdge
        [Shared]
        ShrinkToFit
        TELTANOR_CONTROL_GROWTOFIT_NONE
        TELTANORControlGrowToFitSpecsDEFAULT
        TELTANORCtlGTFNone
        TELTANORDisableGrowToFit
        TELTANORDoNotGrow
        TELTANORNone
        TextOnly
        Unspecified
        Up
        Width
    End Enum

    Public Enum TELTANORDateOnErrorSpecs
        Allow
        blank
        CheckNow
        ClearDate
        ClearOut
        ConvertToMaxValue
        Current
        CurrentDate
        CurrentDateWhenInitialized
        DateDefault
        DateOnError_No
        DateOnScreen
        DefaultDate
        DefaultTo1_1_1754
        DisplayNull
        doe_Nulls
        DoNothing
        DoNotShowInternalError
        Empty
        EmptyField
        InvalidDateToEmpty
        leaveAsIs
        MinDateOnScreen
        NoAction
        [None]
        NotDefined
        [Nothing]
        NullDate
        qDateOn01
        qDOE_todate
        ReplaceInvalidWithBlank
        Restore
        RestoreToOriginal
        Return_Null_Represent_Null_Date_Value
        ReturnCurrentDateTime
        ReturnInvalidDate
        RunToSoon
        Show_MinDate
        teltanorFirstDayOfYear
        Today
        Undefined
        UpdateNothingOnError
        UseClientDate
        UseCurrentDate
        ZeroDate
    End Enum

    Public Enum TELTANORDatePickerStyle
        AllowEmptyDateError
        blank
        Both
        Button
        Calendar
        Classic
        ComboBox
        DatePicker
        DatePickerNormal
        DateTime
        DateTimeUpDown
        DayMonthContol
        [Default]
        Default_Style
        Dropdown
        Editable
        FillCurrentDate
        FullDate
        General
        GetNewDateAtStartup
        LongDate
        Manual
        [None]
        NoNoneDisplayed
        Normal
        NormalStyle
        NothingText
        NotMasterFile
        OneMonthOnly
        OpenEnabled
        Period1Period5
        Popup
        qDPS_none
        qDTPCustom
        qssdpsBasic
        Regular
        Rounded
        [Short]
        ShortDate
        SingleDatePicker
        StandAlone
        Standard
        StandardASP
        StandardDate
        StandardStyle
        TELTANORCalendar
        TELTANORDatePickerStyleWithDropDown
        TELTANORMonthCalendar
        teltanorSingleBorder
        [Text]
        Textbox
        Up_Down
        UsesDateTimePickerControl
        Variable
        ZeroStyle
    End Enum

    Public Enum TELTANORDateTimeFormat
        British
        CCYYMMDDDate
        CustomFormat
        D8
        DaddShortMonthAndYear
        dat6
        [Date]
        Date_Numeric
        Date_Only
        DateAndTime
        DateField
        DateFormat
        DateOnly
        dateshort
        DayMonthYear
        ddMMyyyy
        FlexibleDateEntry
        FullDate
        gStandardDate
        MDY
        MM_DD_YYYY
        mm_dd_yyyy_Dash
        MMDDCCYY
        MMDDCCYY1
        MMDDCCYY_Slash
        MMDDYY
        MMddyyyy
        q_MM_dd_yyyy
        qDTF_custom
        ShortDate
        Standard
        [String]
        TELTANORDateFormatStyle_2
        USAShort
        USDateOnly
        Western
        YyyyMMdd
    End Enum

    Public Enum TELTANORStatusStripMode
        DataFormStandard
        Find
        FunctionMode
        JOB_AID
        Normal
        ReadWriteReadOnly
        Searching
        StatusStrip
        TELTANOR
        TELTANORStatusStripMode_Windows
        ViewMode
    End Enum

    ''' <summary>Decimal places of a money box.</summary>
    Public Enum TELTANORTextMoneyPrecision
        Two = 2
        TZero = 0
    End Enum

    ''' <summary>What a text box accepts: 1 digits, 2 money (digits and a point), 0 anything else (the letter
    ''' spellings limit nothing: the designers give them to free-text boxes such as report titles).
    ''' The QSS twin uses the same numbers.</summary>
    Public Enum TELTANORTextSpec
        AcceptsAnyText = 0
        [All] = 0
        AllCharacters = 0
        AllCharactersAllowed = 0
        AllNumeric = 1
        Alpha = 0
        AlphaAndNumbers = 0
        AlphaNumDash = 0
        Alphanumeric = 0
        AlphaNumeric_FirstLetterUpperCase = 0
        AlphaNumericOnly = 0
        Any = 0
        AnyChar = 0
        AnyData = 0
        Anytext = 0
        Anything = 0
        Both = 0
        Characters = 0
        [Default] = 0
        Default_value = 0
        Digits = 1
        Digits00To99 = 1
        Digits0To9 = 1
        enmGeneral = 0
        General = 0
        Generic = 0
        [Integer] = 1
        IsAll = 0
        Language = 0
        Money = 2
        nada = 0
        [None] = 0
        Normal = 0
        NormalKeyIn = 0
        NoSpec = 0
        NotDefined = 0
        NotSet = 0
        Numbers = 1
        NumbersOnly = 1
        Numeric = 1
        NumericOnly = 1
        PositiveNaturalNumbers = 1
        qNormal = 0
        qpAny = 0
        qQTSintegers = 1
        qstsNone = 0
        qTextAlphaNumeric = 0
        qTextNumerical = 1
        qtsMoney = 2
        qTXT_none = 0
        Standard = 0
        [String] = 0
        TELTANOR_TEXT_ALLCHARS_ALLOWED = 0
        TELTANOR_TEXT_NUMBERS_ONLY_ALLOWED = 1
        teltanorAlphaNumericOnly = 0
        TELTANORDefault = 0
        TELTANORGeneral = 0
        TELTANORNone = 0
        TELTANORString = 0
        TELTANORTextSpec_All = 0
        TELTANORTxtSpecNoSpecification = 0
        [Text] = 0
        TEXT_SPEC_ALPHANUMERIC = 0
        TextAnyCase = 0
        TS_ALLKEYS = 0
        Unknown = 0
        Unspecified = 0
        Uppercase = 0
        ValidText = 0
        ValueNotSet = 0
        wholenumber = 1
        zString = 0
    End Enum

End Namespace

Namespace QSSSystem.ConstantsAndStructures.QSSEnumerations

    ''' <summary>QSS spelling of the caption places, same numbers as TELTANORCaptionlabelPosition.</summary>
    Public Enum QSSCaptionlabelPosition
        AboveControlLeft = 1
        CtlTopLeft = 1
        Hidden = 2
        Left = 0
        Left_Top = 1
        LeftCenter = 0
        LeftJustify = 0
        LeftOfComponent = 0
        LeftOfControl = 0
        LeftOfInputTextBox = 0
        North = 1
        NotSet = 0
        QSSLeft = 0
        ssCLPosSouthEast = 4
        TopLeft = 1
        TopLeftOfControl = 1
    End Enum

    Public Enum QSSControlGrowToFitSpecs
        [All]
        DoNotResize
        DontGrow
        [Double]
        GrowOnGotFocusGrowOnDropDown
        GrowToFitNone
        GrowToLeft
        Left
        NoGrowth
        [None]
        ResizeOnBoth
        Right
        ssGrowToFit
        WordsAndNumbers
    End Enum

    Public Enum QSSDateOnErrorSpecs
        ClearDateOnError
        CurrentDate
        DontChange
        ErrNull
        NoValue
        PromptAndEndEdit
    End Enum

    Public Enum QSSDatePickerStyle
        Combo
        ComboCalendar
        CustomFormat
        Normal
        Spinner
        Standard
    End Enum

    Public Enum QSSDateTimeFormat
        DateOnly
        DateOnly_MMddyyyy
        FourDigitYear
        MMDDCCYY
        MMddyyyy
        QSSDateFormatMMDDYYYY
        Standard
    End Enum

    ''' <summary>QSS spelling of the text specs, same numbers as TELTANORTextSpec.</summary>
    Public Enum QSSTextSpec
        AcceptsNumbersOnly = 1
        [All] = 0
        Alpha = 0
        Alphanumeric = 0
        Anything = 0
        Free = 0
        Free_Form = 0
        General = 0
        Ignore = 0
        MultiLingual = 0
        [None] = 0
        NoRestriction = 0
        Normal = 0
        NotSet = 0
        Numeric = 1
        Numerical = 1
        NumericWithNegative = 1
        QSSAlphaNumeric = 0
        ssOnlyNumbers = 1
        [Text] = 0
        UpperCaseAndNumbers = 0
    End Enum

End Namespace

Namespace TELTANORSystem.ConstantsAndStructures

    ''' <summary>Status of a record request, as the reply's status code (MessageHeaderNET.strStatus) reads as a number.</summary>
    Public Enum RecordStatus
        rsStart = 1
        rsProcessing = 2
        rsCompleted = 3
        rsFailed = 4
        rsNoRecord = 5
    End Enum

    ''' <summary>Server command numbers (MessageHeaderNET.strCmd): 04 reads a system file, 05 writes one.</summary>
    Public Enum ServerCommands
        PSSYSTF = 4
        PSDELF = 5
    End Enum

End Namespace
