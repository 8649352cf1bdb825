' Stand-in for the DevComponents DotNetBar control suite: the style enumerations the designers set.
Namespace DevComponents.DotNetBar
    Public Enum eBackgroundImagePosition : Stretch : Center : Left : Right : Tile : TopLeft : End Enum
    Public Enum eBallonStyle : Balloon : Office2007Alert : End Enum
    Public Enum eBorderSide : None = 0 : Left = 1 : Right = 2 : Top = 4 : Bottom = 8 : All = 15 : End Enum
    Public Enum eBorderType : None : SingleLine : End Enum
    Public Enum eButtonColor : BlueOrb : BlueWithBackground : Flat : Magenta : Office2007WithBackground : Orange : OrangeWithBackground : End Enum
    Public Enum eButtonStyle : [Default] : ImageAndText : TextOnlyAlways : End Enum
    Public Enum eButtonTextAlignment : Center : Left : Right : End Enum
    ''' <summary>
    ''' Only these parts exist here, numbered from zero in this order; the library's colour scheme
    ''' has many more parts, so a scheme part that the stub does not list cannot be expressed.
    ''' </summary>
    Public Enum eColorSchemePart
        None
        Background
        BarBackground
        BarBackground2
        BarCaptionBackground
        BarDockedBorder
        CalendarBackground
        CalendarTitleBackground
        CalendarTitleBackground2
        ControlText
        CustomFormTextDisabled
        DockSiteBackColor
        DockSiteBackColor2
        Item
        ItemBackground
        ItemBackground2
        ItemBorderDisabled
        ItemPressedBackground
        ItemPressedBackground2
        ItemText
        ItemTextDisabled
        PanelBackground
        PanelBackground2
        PanelBorder
        PanelText
    End Enum
    Public Enum eCornerType : Inherit : Square : Rounded : Diagonal : End Enum
    Public Enum eDotNetBarStyle : OfficeXP : Office2003 : VS2005 : Office2007 : Office2010 : Windows7 : StyleManagerControlled : Metro : OfficeMobile2014 : VisualStudio2012Dark : End Enum
    Public Enum eEventSource : Code : Mouse : Keyboard : End Enum
    Public Enum eGrabHandleStyle : None : Caption : ResizeHandle : End Enum
    Public Enum eGradientType : Linear : Radial : End Enum
    Public Enum eHorizontalItemsAlignment : Left : Center : Right : End Enum
    Public Enum eHotTrackingStyle : [Default] : Image : None : End Enum
    Public Enum eImagePosition : Left : Right : Top : Bottom : End Enum
    Public Enum eItemAlignment : Near : Center : Far : End Enum
    Public Enum eLayoutType : Toolbar : DockContainer : TaskList : End Enum
    Public Enum eOrientation : Horizontal : Vertical : End Enum
    Public Enum eProgressBarItemColor : Normal : [Error] : Paused : End Enum
    Public Enum eRibbonTabColor : [Default] : Magenta : End Enum
    Public Enum eRibbonTabGroupColor : [Default] : Red : End Enum
    ''' <summary>
    ''' Only these few keys exist here; the library's eShortcut names many more key combinations.
    ''' </summary>
    Public Enum eShortcut : None : AltDown : AltDownArrow : CtrlA : CtrlC : CtrlV : CtrlX : CtrlY : CtrlZ : Del : F1 : F2 : Ins : End Enum
    Public Enum eStyle : Office2007VistaGlass : Office2010Blue : Metro : End Enum
    Public Enum eStyleBackgroundImage : Stretch : Center : Tile : TopLeft : TopRight : BottomLeft : BottomRight : End Enum
    Public Enum eStyleBorderType : None : Solid : Dash : Dot : DashDot : DashDotDot : [Double] : Etched : End Enum
    Public Enum eStyleTextAlignment : Near : Center : Far : End Enum
    Public Enum eStyleTextTrimming : None : Character : Word : EllipsisCharacter : EllipsisWord : EllipsisPath : End Enum
    Public Enum eSuperTabStyle : Office2007Document : Office2010BackstageBlue : End Enum
    Public Enum eTabCloseButtonPosition : Left : Right : End Enum
    Public Enum eTabItemColor : [Default] : DarkGreen : End Enum
    Public Enum eTabLayoutType : FitContainer : FixedWithNavigationBox : MultilineNoNavigationBox : MultilineWithNavigationBox : End Enum
    Public Enum eTabStripAlignment : Top : Bottom : Left : Right : End Enum
    Public Enum eTabStripStyle : Flat : Office2007Document : Metro : End Enum
    Public Enum eTooltipColor : [Default] : Blue : Cream : Gray : Lemon : Silver : Yellow : End Enum
    Public Enum eWatermarkBehavior : HideOnFocus : HideNonEmpty : HideNonFocused : End Enum
End Namespace

Namespace DevComponents.DotNetBar.Validator
    Public Enum eHighlightColor : None : Red : Blue : Green : Orange : Custom : End Enum
End Namespace

Namespace DevComponents.AdvTree
    Public Enum eSelectionStyle : HighlightCells : FullRowSelect : NodeMarker : End Enum
End Namespace

Namespace DevComponents.Editors
    Public Enum eDateTimePickerFormat : [Long] : [Short] : Custom : End Enum
End Namespace

Namespace DevComponents.Editors.DateTimeAdv
    Public Enum eDateTimeSelectorVisibility : DateSelector : TimeSelector : Both : End Enum
    Public Enum eTimeSelectorFormat : System : Time12H : Time24H : End Enum
    Public Enum eTimeSelectorType : TouchStyle : MonthCalendarStyle : End Enum
End Namespace
