Partial Public Class TSP_Instrument_Setup
    Inherits System.Windows.Forms.Form

End Class
