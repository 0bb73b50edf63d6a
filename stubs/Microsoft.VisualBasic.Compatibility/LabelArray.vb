' Stand-in for the VB6 compatibility library's LabelArray: a designer component that numbers
' the labels of a VB6 control array. Only what the program's designers call.
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Windows.Forms

Namespace Microsoft.VisualBasic.Compatibility.VB6
    Public Class LabelArray
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly labels As New Dictionary(Of Short, Label)

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public Sub SetIndex(ByVal label As Label, ByVal index As Short)
            labels(index) = label
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
