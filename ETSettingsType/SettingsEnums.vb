''' <summary>
''' How amounts are cut to their decimals: Truncate drops the extra digits, Round rounds them.
''' </summary>
Public Enum RoundBehaviorENUM
    Truncate
    Round
End Enum

Public Enum DisplayLanguageENUM
    English
    Spanish
End Enum

''' <summary>
''' The kinds of return a plugin of the maker's withholding and annual hosts serves.
''' </summary>
Public Enum WithholdingType
    AnnualReturn
    InformativeReturn
    NJ_WITH
End Enum

Public Enum AnnualType
    STANDARD
    W2c
    P
    InformativeReturn
    Other
End Enum
