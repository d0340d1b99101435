' Declares two project-wide integer code constants, 201 and 202.
Option Strict Off
Option Explicit On

Module OposTot

    Public Const OposEtotNoroom As Integer = 201
    Public Const OposEtotValidation As Integer = 202

End Module
