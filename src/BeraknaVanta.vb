Option Strict Off
Option Explicit On

''' <summary>
''' "Please wait" notice. Varmepump_Activated shows it modally on the form's second
''' activation, and Varmepump.VPKorr closes it when it has recalculated (Timer1 runs Prestanda,
''' which calls VPKorr, while the dialog is up). Closing a modal form ends its ShowDialog, so
''' the notice needs no code of its own. The close box is kept so that the user can dismiss it
''' should the recalculation fail.
''' </summary>
Partial Friend Class BeraknaVanta
End Class
