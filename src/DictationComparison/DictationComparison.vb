' Declares two enums: difference kinds, and word roles, which add Normal and Wrong cases.
Namespace DictationComparison

    Public Enum DifferenceType
        Omitted
        Extra
        Space
    End Enum

    Public Enum WordRole
        Normal
        Omitted
        Wrong
        Extra
        SpaceIssue
    End Enum
End Namespace
