' Enables visual styles, then runs the redblue form as a modal dialog until it closes.
Option Explicit On
Module Module_soft
    Sub Main()
        Application.EnableVisualStyles()
        With New redblue
            Call .ShowDialog()
        End With
    End Sub
End Module
