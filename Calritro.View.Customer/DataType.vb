' Enumerates field data kinds as Short codes, with None as zero.
Imports Calritro.View.Common
Public Enum DataType As Short
    None = 0
    Alpha = 1
    Numeric = 2
    AlphaNumeric = 3
    Bool = 4
    Currency = 5
    Float = 6
    DateTime = 7
    CardType = 8
    BillType = 9
End Enum
