' Lists the data type kinds as one enumeration with no behaviour.
Namespace DataType
Public Enum DataType
    ''' <summary>
    ''' Values run implicitly from zero (Bit) to eleven (Long2), so reordering renumbers them.
    ''' </summary>
    Bit

    [Byte]

    Int

    DInt

    Word

    DWord

    Real1

    Real2

    DReal1

    DReal2

    Long1

    Long2

End Enum

End Namespace
