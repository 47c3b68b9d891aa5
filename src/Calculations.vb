''' <summary>
''' Each AreaN_Calculations sub reads that section's inputs from the module-level values in
''' Declarations and writes its results there. water is the depth of water for one atmosphere.
''' Every result is rounded to two decimal places.
''' </summary>
Module Calculations
    Sub Area1_Calculations()
        'ambient pressure at which the O2% reaches the chosen ppO2, and the depth of that pressure
        AP_1 = ppO2_1 / (O2percent_1 / 100)
        MOD_1 = (AP_1 - 1) * water
        N2percent_1 = 100 - O2percent_1
        ppN2_1 = N2percent_1 / 100 * AP_1
        EAD_1 = N2percent_1 / 100 * (MOD_1 + water) / 0.79 - water
        AP_1 = Math.Round(AP_1, 2)
        MOD_1 = Math.Round(MOD_1, 2)
        ppN2_1 = Math.Round(ppN2_1, 2)
        EAD_1 = Math.Round(EAD_1, 2)
    End Sub
    Sub Area2_Calculations()
        'the best mix: the O2% that reaches the chosen ppO2 at the MOD
        AP_2 = MOD_2 / water + 1
        O2percent_2 = ppO2_2 / AP_2 * 100
        N2percent_2 = 100 - O2percent_2
        ppN2_2 = N2percent_2 / 100 * AP_2
        EAD_2 = N2percent_2 / 100 * (MOD_2 + water) / 0.79 - water
        AP_2 = Math.Round(AP_2, 2)
        O2percent_2 = Math.Round(O2percent_2, 2)
        N2percent_2 = Math.Round(N2percent_2, 2)
        ppN2_2 = Math.Round(ppN2_2, 2)
        EAD_2 = Math.Round(EAD_2, 2)
    End Sub
    Sub Area3_Calculations()
        AP_3 = MOD_3 / water + 1
        ppO2_3 = O2percent_3 / 100 * AP_3
        N2percent_3 = 100 - O2percent_3
        ppN2_3 = N2percent_3 / 100 * AP_3
        EAD_3 = N2percent_3 / 100 * (MOD_3 + water) / 0.79 - water
        AP_3 = Math.Round(AP_3, 2)
        ppO2_3 = Math.Round(ppO2_3, 2)
        ppN2_3 = Math.Round(ppN2_3, 2)
        EAD_3 = Math.Round(EAD_3, 2)
    End Sub
End Module
