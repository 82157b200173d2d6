' Stand-in for Flobbster.Windows.Forms.PropertyTable and PropertySpec, an outside library that no
' registry serves. Written from its callers in FormMain: a table of named values, each described by
' a PropertySpec, that a PropertyGrid shows and edits through ICustomTypeDescriptor.
Imports System.ComponentModel

Namespace Flobbster.Windows.Forms

    ''' <summary>
    ''' Name, type, category and description of one property of a PropertyTable.
    ''' </summary>
    Public Class PropertySpec
        Private myName As String
        Private myType As Type
        Private myCategory As String
        Private myDescription As String

        Public Sub New(ByVal name As String, ByVal type As Type, ByVal category As String, ByVal description As String)
            myName = name
            myType = type
            myCategory = category
            myDescription = description
        End Sub

        Public ReadOnly Property Name() As String
            Get
                Return myName
            End Get
        End Property
        Public ReadOnly Property PropertyType() As Type
            Get
                Return myType
            End Get
        End Property
        Public ReadOnly Property Category() As String
            Get
                Return myCategory
            End Get
        End Property
        Public ReadOnly Property Description() As String
            Get
                Return myDescription
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Values by property name. Set as a PropertyGrid's SelectedObject, it shows one row per spec in
    ''' Properties, and edits in the grid land in Item.
    ''' </summary>
    Public Class PropertyTable
        Implements ICustomTypeDescriptor

        Private myProperties As New List(Of PropertySpec)
        Private myValues As New Hashtable

        Public ReadOnly Property Properties() As List(Of PropertySpec)
            Get
                Return myProperties
            End Get
        End Property

        Default Public Property Item(ByVal name As String) As Object
            Get
                Return myValues(name)
            End Get
            Set(ByVal value As Object)
                myValues(name) = value
            End Set
        End Property

        Public Function GetProperties(ByVal attributes() As Attribute) As PropertyDescriptorCollection Implements ICustomTypeDescriptor.GetProperties
            Dim list As New List(Of PropertyDescriptor)
            For Each spec As PropertySpec In myProperties
                list.Add(New PropertySpecDescriptor(spec, Me))
            Next
            Return New PropertyDescriptorCollection(list.ToArray())
        End Function
        Public Function GetProperties() As PropertyDescriptorCollection Implements ICustomTypeDescriptor.GetProperties
            Return GetProperties(New Attribute() {})
        End Function
        Public Function GetPropertyOwner(ByVal pd As PropertyDescriptor) As Object Implements ICustomTypeDescriptor.GetPropertyOwner
            Return Me
        End Function

        Public Function GetAttributes() As AttributeCollection Implements ICustomTypeDescriptor.GetAttributes
            Return TypeDescriptor.GetAttributes(Me, True)
        End Function
        Public Function GetClassName() As String Implements ICustomTypeDescriptor.GetClassName
            Return TypeDescriptor.GetClassName(Me, True)
        End Function
        Public Function GetComponentName() As String Implements ICustomTypeDescriptor.GetComponentName
            Return TypeDescriptor.GetComponentName(Me, True)
        End Function
        Public Function GetConverter() As TypeConverter Implements ICustomTypeDescriptor.GetConverter
            Return TypeDescriptor.GetConverter(Me, True)
        End Function
        Public Function GetDefaultEvent() As EventDescriptor Implements ICustomTypeDescriptor.GetDefaultEvent
            Return TypeDescriptor.GetDefaultEvent(Me, True)
        End Function
        Public Function GetDefaultProperty() As PropertyDescriptor Implements ICustomTypeDescriptor.GetDefaultProperty
            Return Nothing
        End Function
        Public Function GetEditor(ByVal editorBaseType As Type) As Object Implements ICustomTypeDescriptor.GetEditor
            Return TypeDescriptor.GetEditor(Me, editorBaseType, True)
        End Function
        Public Function GetEvents(ByVal attributes() As Attribute) As EventDescriptorCollection Implements ICustomTypeDescriptor.GetEvents
            Return TypeDescriptor.GetEvents(Me, attributes, True)
        End Function
        Public Function GetEvents() As EventDescriptorCollection Implements ICustomTypeDescriptor.GetEvents
            Return TypeDescriptor.GetEvents(Me, True)
        End Function

        ''' <summary>
        ''' One spec of the table as the PropertyGrid sees it; reads and writes the table's value.
        ''' </summary>
        Private Class PropertySpecDescriptor
            Inherits PropertyDescriptor

            Private mySpec As PropertySpec
            Private myTable As PropertyTable

            Public Sub New(ByVal spec As PropertySpec, ByVal table As PropertyTable)
                MyBase.New(spec.Name, New Attribute() {New CategoryAttribute(spec.Category), New DescriptionAttribute(spec.Description)})
                mySpec = spec
                myTable = table
            End Sub

            Public Overrides ReadOnly Property ComponentType() As Type
                Get
                    Return GetType(PropertyTable)
                End Get
            End Property
            Public Overrides ReadOnly Property IsReadOnly() As Boolean
                Get
                    Return False
                End Get
            End Property
            Public Overrides ReadOnly Property PropertyType() As Type
                Get
                    Return mySpec.PropertyType
                End Get
            End Property
            ''' <summary>
            ''' Reset is never offered in this stub, and ResetValue below does nothing; the
            ''' Flobbster descriptor offers a reset when the spec has a default value and the
            ''' current value differs from it.
            ''' </summary>
            Public Overrides Function CanResetValue(ByVal component As Object) As Boolean
                Return False
            End Function
            Public Overrides Sub ResetValue(ByVal component As Object)
            End Sub
            ''' <summary>
            ''' Always False in this stub, so the PropertyGrid never shows a value in bold as
            ''' changed; the Flobbster descriptor returns True when the current value differs from
            ''' the spec's default value.
            ''' </summary>
            Public Overrides Function ShouldSerializeValue(ByVal component As Object) As Boolean
                Return False
            End Function
            Public Overrides Function GetValue(ByVal component As Object) As Object
                Return myTable(mySpec.Name)
            End Function
            Public Overrides Sub SetValue(ByVal component As Object, ByVal value As Object)
                myTable(mySpec.Name) = value
                OnValueChanged(component, EventArgs.Empty)
            End Sub
        End Class
    End Class

End Namespace
