' Stand-in for the remote interface of Okuma's tool inventory system (a service on a machine tool;
' not served by any registry). Cabin only connects a .NET Remoting proxy of this type and calls none
' of its members, so the interface is empty.

Namespace Okuma.ToolDataSystem.ToolInventorySystem
    Public Interface IToolInventorySystem
    End Interface
End Namespace
