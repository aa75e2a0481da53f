Imports System.Resources

Namespace My.Resources
    ''' <summary>
    ''' Reads the strings of My Project\Resources.resx.
    ''' </summary>
    Friend Module Resources
        Private resourceMan As ResourceManager

        Friend ReadOnly Property ResourceManager As ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New ResourceManager("FixWin.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        ''' <summary>
        ''' This version's changelog, shown by WhatNew.
        ''' </summary>
        Friend ReadOnly Property Changelog As String
            Get
                Return ResourceManager.GetString("Changelog")
            End Get
        End Property

        ''' <summary>
        ''' A .reg file that removes the policy values that switch Windows Defender off.
        ''' </summary>
        Friend ReadOnly Property TextFile1 As String
            Get
                Return ResourceManager.GetString("TextFile1")
            End Get
        End Property
    End Module
End Namespace
