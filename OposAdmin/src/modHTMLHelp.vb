Option Strict Off
Option Explicit On
''' <summary>
''' Wrappers over the HtmlHelpA entry point in hhctrl.ocx. HelpFile must be set before any Show
''' call, because every call passes it as pszFile.
''' </summary>
Module modHTMLHelp
    '  Value                   Meaning
    'HH_DISPLAY_TOC          Displays the Contents tab of the Help Topics dialog box.
    'HH_DISPLAY_INDEX        Displays the Index tab of the Help Topics dialog box, with the keyword in the pszData member selected in the keyword list box.
    'HH_DISPLAY_TOPIC        Displays the current topic (that is, the topic currently displayed in the Help window). A valid .chm file or .chi file must be specified in the pszFile member. However, the pszData string need not contain a topic, and it is ignored in most cases.
    'HH_DISPLAY_SEARCH       Displays the Find tab of the Help Topics dialog box. By using this value, you can perform a search by following with greater functionality and flexibility. In this case, sending a value of COLOR into the FTS_QUERY.pszSearchQuery is equivalent to selecting the COLOR button in the Find tab. The following code example demonstrates how to use these members.
    Public Const HH_DISPLAY_TOC As Short = &H1s
    ''' <summary>
    ''' HH_DISPLAY_TOPIC is 0 while the table order lists it last. Keep each value as declared,
    ''' since the help control matches commands by number.
    ''' </summary>
    Public Const HH_DISPLAY_INDEX As Short = &H2s
    Public Const HH_DISPLAY_SEARCH As Short = &H3s
    Public Const HH_DISPLAY_TOPIC As Short = &H0s
    
    'HH_SET_WIN_TYPE         Use pszData in the HH_WINTYPE structure to specify the window. If the window specified by the HH_WINTYPE structure does not exist when HtmlHelp executes, an error is returned.
    'HH_GET_WIN_TYPE         Use pszData in the HH_WINTYPE structure to retrieve a pointer to a structure defining the named window.
    'HH_GET_WIN_HANDLE       Returns the window handle of a help window. The dwData member contains pointer to an integer that contains the index of the help window. The function returns the window handle of the help window with the specified maximum index. The maximum index of a window is incremented each time a new window is added.
    Public Const HH_SET_WIN_TYPE As Short = &H4s
    Public Const HH_GET_WIN_TYPE As Short = &H5s
    Public Const HH_GET_WIN_HANDLE As Short = &H6s
    
    'HH_DISPLAY_TEXT_POPUP   Display a topic entry's first topic in a popup window. The dwData member is a pointer to a HH_POPUP structure, and the pszFile member is the name of the output destination. If pszFile is "Popups", only one common popup window is displayed in the output routine. Otherwise, a new popup window is created each time the output routine is called, and the topic is displayed in that window. The "%Popups" format can also be used (for example, "Popups%4").
    Public Const HH_DISPLAY_TEXT_POPUP As Short = &HEs
    
    'HH_HELP_CONTEXT         Display the topic in pszFile associated with the specified mapping value contained in dwData.
    Public Const HH_HELP_CONTEXT As Short = &HFs
    
    'HH_TP_HELP_CONTEXTMENU  Display the "What's This?" Help topic in a pop-up window. To specify the topic, add the topic number from the [Map] section of the .h file to the [TP_HELP] section of the Help Topics file (.txt).
    Public Const HH_TP_HELP_CONTEXTMENU As Short = &H10s
    
    'HH_TP_HELP_WM_HELP      Display a specific child window topic.
    Public Const HH_TP_HELP_WM_HELP As Short = &H11s
    
    Public HelpFile As String
    
    ''' <summary>
    ''' The three declarations bind the same ANSI entry point. They differ only in dwData, which is
    ''' Integer for numeric data and String for a topic path marshalled as ANSI text.
    ''' </summary>
    Declare Function HTMLHelp Lib "hhctrl.ocx" Alias "HtmlHelpA" (ByVal hwndCaller As Integer, ByVal pszFile As String, ByVal uCommand As Integer, ByVal dwData As Integer) As Integer

    Declare Function HTMLHelp2 Lib "hhctrl.ocx" Alias "HtmlHelpA" (ByVal hwndCaller As Integer, ByVal pszFile As String, ByVal uCommand As Integer, ByVal dwData As String) As Integer
    '--------------------------------------------------------
    'WTHelp Help functions
    Declare Function WTHelp Lib "hhctrl.ocx" Alias "HtmlHelpA" (ByVal hwndCaller As Integer, ByVal pszFile As String, ByVal uCommand As Integer, ByVal dwData As String) As Integer


    ''' <summary>
    ''' The return value is kept only in a local variable, so a failure to open the help file is not
    ''' reported to the caller.
    ''' </summary>
    Sub ShowHelpContents(ByVal Parent As Integer)
        Dim lngReturnValue As Integer
        lngReturnValue = HTMLHelp(Parent, HelpFile, HH_DISPLAY_TOC, 0)
    End Sub

    Sub ShowHelpIndex(ByVal Parent As Integer)
        Dim lngReturnValue As Integer
        lngReturnValue = HTMLHelp(Parent, HelpFile, HH_DISPLAY_INDEX, 0)
    End Sub

    ''' <summary>
    ''' strTopic is sent through the String overload so the control receives the topic path as text,
    ''' not a number.
    ''' </summary>
    Sub ShowHelpTopic(ByVal Parent As Integer, ByRef strTopic As String)
        Dim lngReturnValue As Integer
        lngReturnValue = HTMLHelp2(Parent, HelpFile, HH_DISPLAY_TOPIC, strTopic)
    End Sub

    ''' <summary>
    ''' lngMapNumber is passed as the numeric context id that HH_HELP_CONTEXT resolves through the
    ''' help file's map.
    ''' </summary>
    Sub ShowHelpMapNumber(ByVal Parent As Integer, ByRef lngMapNumber As Integer)
        Dim lngReturnValue As Integer
        lngReturnValue = HTMLHelp(Parent, HelpFile, HH_HELP_CONTEXT, lngMapNumber)
    End Sub

End Module
