Option Strict Off
Option Explicit On

''' <summary>
''' Yearly table of energy production: one row per month and a yearly row, for the whole
''' building, the chosen energy type (district heating, electricity, oil or gas) and the heat
''' pump. Energiberakningar.UAPrd fills the energy, amount and hour cells and KostnaderPrd the
''' cost cells; EnergitypPrd sets the energy-type headers Label14, Label32 and Label33.
''' PrintDocument1_PrintPage prints page 2 from the texts of these controls, so the form keeps
''' its default instance: closing the modal dialog only hides it.
''' </summary>
Partial Friend Class Arstabell
End Class
