' Stand-in for the DotNetBar UI library (plain WinForms controls): namespaces DevComponents.Editors and .DateTimeAdv.
Imports System.Windows.Forms
Imports DevComponents.DotNetBar

Namespace DevComponents.Editors

    ''' <summary>An up-down box of whole numbers from MinValue to MaxValue.</summary>
    Public Class IntegerInput
        Inherits NumericUpDown
        Public ReadOnly Property BackgroundStyle As Object = New ElementStyle
        Public ReadOnly Property ButtonFreeText As Object = New ElementStyle
        Public Property DefaultValue As Integer
        Public Shadows Property Value As Integer
            Get
                Return CInt(MyBase.Value)
            End Get
            Set(ByVal value As Integer)
                MyBase.Value = Math.Max(Minimum, Math.Min(Maximum, value))
            End Set
        End Property
        Public Property MinValue As Integer
            Get
                Return CInt(Minimum)
            End Get
            Set(ByVal value As Integer)
                Minimum = value
            End Set
        End Property
        Public Property MaxValue As Integer
            Get
                Return CInt(Maximum)
            End Get
            Set(ByVal value As Integer)
                Maximum = value
            End Set
        End Property
    End Class

End Namespace

Namespace DevComponents.Editors.DateTimeAdv

    Public Class DateTimeInput
        Inherits DateTimePicker
        Implements System.ComponentModel.ISupportInitialize
        ''' <summary>
        ''' These parts only take settings, and the picker draws as a plain DateTimePicker, unlike
        ''' DotNetBar's DateTimeInput, which styles itself from them.
        ''' </summary>
        Public ReadOnly Property BackgroundStyle As Object = New ElementStyle
        Public ReadOnly Property ButtonDropDown As Object = New ElementStyle
        Public ReadOnly Property MonthCalendar As Object = New ElementStyle
        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
