Option Strict Off
Option Explicit On

' The member of the generated row class that the other pieces use and none holds.
Partial Public Class MSP_TASKS
    
    Partial Public Class MSP_TASKSRow
        
        Private tableMSP_TASKS As MSP_TASKSDataTable
    End Class
End Class
