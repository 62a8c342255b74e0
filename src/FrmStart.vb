''' <summary>
''' Splash shown while Main loads the shop name and checks the registration; Main moves pgb.
''' </summary>
Public Class FrmStart

End Class
