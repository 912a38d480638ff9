''' <summary>
''' Declares two enums: mistake kinds for a compared word, and alignment steps. Both include
''' omitted, extra and two spacing-type cases.
''' </summary>
Public Enum MistakeType
    Correct
    WronglyTyped
    OmittedWord
    ExtraWord
    SpacingType1
    SpacingType2
    ExtraSpace
    Capitalization
    Punctuation
    Transposition
    OmittedCharacter
    ExtraCharacter
    Ignored
    HindiSpellingError
End Enum

Public Enum AlignmentOperation
    Match
    Omitted
    Extra
    SpacingType1
    SpacingType2
    MovedAroundSpacing1
    WordTransposition
End Enum
