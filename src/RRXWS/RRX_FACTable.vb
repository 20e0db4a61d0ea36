' Gives the inherited BExTable list a typed face for RRX_FAC rows. Two overrides tell the base
' which element type it holds and how to create an empty row. Every other member casts to RRX_FAC
' or forwards straight to the inherited List, and no state is kept beyond that list.
Imports System
Imports System.Xml.Serialization
Imports com.sap.bi.et.Communication.Base

Namespace com.sap.bi.et.Communication.RRXWS
    <Serializable()>
   Public Class RRX_FACTable
        Inherits BExTable
        Public Sub New()
            MyBase.New()
        End Sub


        ''' <summary>
        ''' Overloads Overrides replaces the base member, so base code that asks for the element
        ''' type gets RRX_FAC.
        ''' </summary>
        Public Overloads  Overrides function GetElementType() as Type
        	Return GetType(RRX_FAC)
        End function

        Public  Overloads Overrides function CreateNewRow() as object
            Return new RRX_FAC()
        End function

    Default Public Overloads Property Item(ByVal index As Integer) As RRX_FAC
            Get
                ' The CType cast throws InvalidCastException if an object of another type reached
                ' the list through the untyped base members.
                Return CType(List(index), RRX_FAC)
            End Get
            Set
                List(index) = value
            End Set
        End Property

        Public Function Add(ByVal value As RRX_FAC) As Integer
            Return List.Add(value)
        End Function

        Public Sub Insert(ByVal index As Integer, ByVal value As RRX_FAC)
            List.Insert(index, value)
        End Sub

        Public Function IndexOf(ByVal value As RRX_FAC) As Integer
            Return List.IndexOf(value)
        End Function

        Public Function Contains(ByVal value As RRX_FAC) As Boolean
            Return List.Contains(value)
        End Function

        Public Sub Remove(ByVal value As RRX_FAC)
            List.Remove(value)
        End Sub

        ''' <summary>
        ''' The destination array needs room for every row from index onward.
        ''' </summary>
        Public Sub CopyTo(ByVal array() As RRX_FAC, ByVal index As Integer)
            List.CopyTo(array, index)
        End Sub


    End class

End Namespace
