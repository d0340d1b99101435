''' <summary>
''' Holds one shared default instance each of three classes, visible across the assembly.
''' </summary>
Module UpgradeSupport
    Friend CommonPOSCodeCComPorts_definst As New CommonPOSCode.CComPorts
    Friend CommonPOSCodeCRegistry_definst As New CommonPOSCode.CRegistry
    Friend SSubTimer6GSubclass_definst As New SSubTimer6.GSubclass

End Module
