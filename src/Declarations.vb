''' <summary>
''' These are module-level values shared across the program. The suffix _1, _2 or _3 ties each set
''' to one calculator section.
''' </summary>
Module Declarations
    'variable decarations
    'for unit of measure
    ''' <summary>
    ''' water is a Single because the fresh-water metric value, 10.3, is fractional.
    ''' </summary>
    Public water As Single 'feet: water = 33 saltwater, water = 34 freshwater. Metres: water = 10 saltwater, water = 10.3 freshwater.
    Public metric As Boolean 'using boolean. Metric system true = metres, false = feet
    'for MOD Calculator
    Public O2percent_1, ppO2_1, MOD_1, EAD_1, N2percent_1, ppN2_1, AP_1 As Single
    'for ppO2 Calculator
    Public MOD_2, ppO2_2, O2percent_2, EAD_2, N2percent_2, ppN2_2, AP_2 As Single
    'for % O2 Calculator
    Public MOD_3, O2percent_3, ppO2_3, EAD_3, N2percent_3, ppN2_3, AP_3 As Single
End Module
