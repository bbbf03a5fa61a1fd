''' <summary>
''' Holds the per-form help text as one shared Dictionary, filled once by a collection initializer
''' when the module is first used. Each value joins string literals, with vbCrLf pairs making
''' blank-line paragraph breaks and doubled quotes giving literal quote marks around button and
''' checkbox captions. For frmConverter and frmViewer, the texts under 0, 1 and 2 are identical. For
''' frmMain, only 1 says parameters can be viewed and changed, while 0 and 2 say view only. The
''' initializer calls Add for each pair, so a repeated key would throw ArgumentException during
''' module initialization.
''' </summary>
Module Help_Text
    ''' <summary>
    ''' Each key is a form name followed by a single digit. The set of combinations is uneven.
    ''' frmAVCViewer has 0, 1 and 2, but frmGARVIDEXViewer has only 1 and 2. The user-info and
    ''' info-viewer forms have only 0. The Dictionary indexer throws KeyNotFoundException for any
    ''' key not listed, so a lookup must build one of these exact strings or check with ContainsKey
    ''' or TryGetValue first.
    ''' </summary>
    Friend HelpText As New Dictionary(Of String, String) From {
        {"frmAVCConverter1",
            "   Configuration data from either an AVC5000 device is available for viewing and comparison purposes only. " &
            "Data that is different for the AVC6000 device is highlighted in gold." & vbCrLf & vbCrLf &
            "   The ""Sync Pages"" checkbox will keep both configuration windows in synchronization.""" & vbCrLf &
            "   The ""Encrypt Output File"" checkbox will enable or disable file encryption."},
        {"frmAVCConverter2",
            "   Configuration data from either an AVC5000 device is available for viewing and comparison purposes only. " &
            "Data that is different for the AVC6000 device is highlighted in gold." & vbCrLf & vbCrLf &
            "   The ""Sync Pages"" checkbox will keep both configuration windows in synchronization."},
        {"frmAVCUserInfo0",
            "   Enter identifiable information. White boxes are information brought forward from the AVC5000 configuration file and the gold boxes are new information."},
        {"frmGARVIDEXConverter1",
            "   Configuration data from the GARVIDEX3000 device is available for viewing and comparison purposes only. " &
            "Data that is different for the GARVIDEX6000 device is highlighted in gold." & vbCrLf & vbCrLf &
            "The ""Sync Pages"" checkbox will keep both configuration windows in synchronization.""" & vbCrLf &
            "The ""Encrypt Output File"" checkbox will enable or disable file encryption."},
        {"frmGARVIDEXConverter2",
            "   Configuration data from the GARVIDEX3000 device is available for viewing and comparison purposes only. " &
            "Data that is different for the GARVIDEX6000 device is highlighted in gold." & vbCrLf & vbCrLf &
            "The ""Sync Pages"" checkbox will keep both configuration windows in synchronization."""},
        {"frmGARVIDEXUserInfo0",
            "   Enter identifiable information. White boxes are information brought forward from the GARVIDEX3000 configuration file and the gold boxes are new information."},
        {"frmConverter0",
            "   Use this tool to update an existing GARVIDEX3000 or AVC5000 configuration file. Choose a file using the ""Browse"" button and clear the box with the ""Clear"" button." &
            vbCrLf & vbCrLf &
            "   You may also drag a file from the file system into the file name box as well."},
          {"frmConverter1",
            "   Use this tool to update an existing GARVIDEX3000 or AVC5000 configuration file. Choose a file using the ""Browse"" button and clear the box with the ""Clear"" button." &
            vbCrLf & vbCrLf &
            "   You may also drag a file from the file system into the file name box as well."},
        {"frmConverter2",
            "   Use this tool to update an existing GARVIDEX3000 or AVC5000 configuration file. Choose a file using the ""Browse"" button and clear the box with the ""Clear"" button." &
            vbCrLf & vbCrLf &
            "   You may also drag a file from the file system into the file name box as well."},
        {"frmAVCInfoViewer0", "   View and change identifiable information. Clicking the ""Create Updated Config File"" button will save the new parameters to disk."},
        {"frmAVCViewer0", "   View  configurable information. Clicking the ""Create Updated Config File"" button will save the new parameters to disk."},
        {"frmAVCViewer1",
            "   View and change all configurable information. Clicking the ""Create Updated Config File"" button will save the new parameters to disk." & vbCrLf & vbCrLf &
            "The ""Encrypt Output File"" box will enable/disable file encryption."},
        {"frmAVCViewer2", "   View all configurable information. "},
        {"frmGARVIDEXInfoViewer0", "   View and change identifiable information. Clicking the ""Create Updated Config File"" button will save the new parameters to disk."},
        {"frmGARVIDEXViewer1",
            "   View and change all configurable information. Clicking the ""Create Updated Config File"" button will save the new parameters to disk." & vbCrLf & vbCrLf &
            "The ""Encrypt Output File"" box will enable/disable file encryption."},
        {"frmGARVIDEXViewer2", "   View all configurable information. "},
        {"frmViewer0",
            "   Use this tool to view and update an existing GARVIDEX6000, AVC6000, or AccuStation configuration file. Choose a file using the ""Browse"" button and clear the box with the ""Clear"" button." &
            vbCrLf & vbCrLf &
            "   You may also drag a file from the file system into the file name box as well."},
        {"frmViewer1",
            "   Use this tool to view and update an existing GARVIDEX6000, AVC6000, or AccuStation configuration file. Choose a file using the ""Browse"" button and clear the box with the ""Clear"" button." &
            vbCrLf & vbCrLf &
            "   You may also drag a file from the file system into the file name box as well."},
        {"frmViewer2",
            "   Use this tool to view and update an existing GARVIDEX6000, AVC6000, or AccuStation configuration file. Choose a file using the ""Browse"" button and clear the box with the ""Clear"" button." &
            vbCrLf & vbCrLf &
            "   You may also drag a file from the file system into the file name box as well."},
        {"frmMain0",
            "   The update function will allow you to bring a .AVC or .GARVIDEX file in and create a .AVC6 or .GARVIDEX6 file for use in the AVC6000 and GARVIDEX6000 devices, respectively. " & vbCrLf & vbCrLf &
            "   The view function will allow you to view parameters in an existing configuration file in a .AVC6 or .GARVIDEX6 file format." & vbCrLf & vbCrLf &
            "   For expanded options and the ability to view specific configuration parameters, please contact support at (555) 010-0199 ext. 100."},
        {"frmMain1",
            "   The update function will allow you to bring a .AVC or .GARVIDEX file in and create a .AVC6 or .GARVIDEX6 file for use in the AVC6000 and GARVIDEX6000 devices, respectively. " & vbCrLf & vbCrLf &
            "   The view function will allow you to view and change parameters in an existing configuration file in a .AVC6 or .GARVIDEX6 file format." & vbCrLf & vbCrLf &
            "   For expanded options and the ability to view specific configuration parameters, please contact support at (555) 010-0199 ext. 100."},
         {"frmMain2",
            "   The update function will allow you to bring a .AVC or .GARVIDEX file in and create a .AVC6 or .GARVIDEX6 file for use in the AVC6000 and GARVIDEX6000 devices, respectively. " & vbCrLf & vbCrLf &
            "   The view function will allow you to view parameters in an existing configuration file in a .AVC6 or .GARVIDEX6 file format." & vbCrLf & vbCrLf &
            "   For expanded options and the ability to view specific configuration parameters, please contact support at (555) 010-0199 ext. 100."}
    }
End Module
