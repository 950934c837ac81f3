''' <summary>
''' Holds public module-level Double values that any code in the project can read or overwrite, each
''' starting at the value given here.
''' </summary>
Module Module1

    '---------------------------------------------------------------------------------          Start-Variabeln von Modulen           ----------

    Public clicht As Double = 299792.5
    ''' <summary>
    ''' These start equal to clicht but are separate fields, so assigning one leaves the others
    ''' unchanged.
    ''' </summary>
    Public clicht75 As Double = 299792.5
    Public clicht50 As Double = 299792.5
    Public clicht25 As Double = 299792.5
    Public clicht10 As Double = 299792.5
    Public clicht5 As Double = 299792.5
    Public clicht4 As Double = 299792.5
    Public clicht3 As Double = 299792.5
    Public clicht2 As Double = 299792.5
    Public clicht1 As Double = 299792.5
    Public clichtzzt As Double = 299792.5
    Public lichtj As Double = 40681400000000.0

End Module
