' Stands in for DevExpress.XtraEditors.Controls (DevExpress WinForms suite), written from the suite's callers.
Namespace DevExpress.XtraEditors.Controls

    Public Enum BorderStyles
        [Default]
        NoBorder
        Simple
        Flat
        HotFlat
        UltraFlat
        Style3D
        Office2003
    End Enum

End Namespace
