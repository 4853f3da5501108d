Option Strict Off
Option Explicit On

''' <summary>
''' Yearly table split into hot water (VV) and space heating (VS): one row per month and a
''' yearly row. Energiberakningar fills the energy and water cells (UAPrd, vveffektPrd) and
''' KostnaderPrd the cost cells. The VStim cells are printed but nothing fills them yet.
''' PrintDocument1_PrintPage prints page 3 from the texts of these controls.
''' </summary>
Partial Friend Class VSVVtabell
End Class
