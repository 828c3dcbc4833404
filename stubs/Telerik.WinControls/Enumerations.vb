' Stand-in for Telerik UI for WinForms: the enumerations that PrinoVex uses.

Namespace Telerik.WinControls

    Public Enum ElementVisibility
        Visible
        Hidden
        Collapsed
    End Enum

    Public Enum RadDropDownStyle
        DropDown
        DropDownList
    End Enum

    Public Enum RadMessageIcon
        None
        Info
        Question
        Exclamation
        [Error]
    End Enum

End Namespace

Namespace Telerik.WinControls.Enumerations

    Public Enum ToggleState
        Off
        [On]
        Indeterminate
    End Enum

    Public Enum SortStyle
        None
        Ascending
        Descending
    End Enum

End Namespace

Namespace Telerik.WinControls.UI

    Public Enum CheckOnClickMode
        Off
        FirstClick
        SecondClick
    End Enum

End Namespace
