' Stand-in for the PLC's OPC server (ProgId "S7200.OPCServer"), which can't be had here.
' CreateObject finds it by its ProgId; it has no members, since the program calls none.
<System.Runtime.InteropServices.ProgId("S7200.OPCServer")>
Public Class S7200OPCServer
End Class
