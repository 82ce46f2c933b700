' Plain stand-in for the ActiveX grid control array AxMSFlexGridArray, which can't be had here
' (there is no COM): the Outputs dialog only creates it and initialises it.
Imports System.ComponentModel

Namespace AxMSFlexGridArray

    Public Class AxMSFlexGridArray
        Inherits Component
        Implements ISupportInitialize

        Public Sub New(ByVal Container As IContainer)
            Container.Add(Me)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
