Option Strict Off
Option Explicit On

''' <summary>
''' Heat-pump temperature table: monthly outdoor mean, supply and return temperature of the
''' heating system, the pump's operating temperatures T1 (condenser side) and T2 (evaporator
''' side) and the heat-carrier temperature after or before the pump, with yearly means in the
''' last row. Varmepump.VPTabellData fills the cells and VPKorr sets LabelVBUT to "VB In" or
''' "VB Ut" after the connection type. PrintDocument1_PrintPage prints page 4 from these
''' controls.
''' </summary>
Partial Friend Class VPtabell
End Class
