' Stand-in for Microsoft.VisualBasic.Compatibility.VB6, the Visual Basic 6 compatibility library that the
' upgraded forms use. Its reference assembly compiles, but no run-time copy exists for Mono, so this file
' gives the members PneumSize calls: the control arrays of the Designer files (LabelArray, CheckBoxArray,
' RadioButtonArray, ButtonArray) and the Support functions (Format, twips/pixels, CopyArray, ListBox item
' data). Written from the callers; formatting hands on to Microsoft.VisualBasic.Strings.Format.

Namespace Global.Microsoft.VisualBasic.Compatibility.VB6

    ''' <summary>
    ''' One VB6 control array: the controls of a form that share a name, told apart by Index. The Designer
    ''' files register each control with SetIndex between BeginInit and EndInit. The element events are
    ''' hooked at EndInit, so the values the Designer sets raise no events, as VB6's design-time values
    ''' did not; afterwards the array raises each element event with the element as sender.
    ''' </summary>
    Public MustInherit Class BaseControlArray(Of T As Control)
        Inherits System.ComponentModel.Component
        Implements System.ComponentModel.ISupportInitialize

        Private ReadOnly elements As New Dictionary(Of Short, T)
        Private initializing As Boolean

        Protected Sub New(ByVal container As System.ComponentModel.IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Sub SetIndex(ByVal element As T, ByVal index As Short)
            elements(index) = element
            If Not initializing Then HookUp(element)
        End Sub

        Public Function GetIndex(ByVal element As Object) As Short
            For Each pair As KeyValuePair(Of Short, T) In elements
                If pair.Value Is element Then Return pair.Key
            Next
            Throw New ArgumentException("The control is not an element of this control array.")
        End Function

        Default Public ReadOnly Property Item(ByVal index As Short) As T
            Get
                Return elements(index)
            End Get
        End Property

        ''' <summary>Forwards the element's events to the array's events.</summary>
        Protected Overridable Sub HookUp(ByVal element As T)
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
            initializing = True
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
            If Not initializing Then Return
            initializing = False
            For Each element As T In elements.Values
                HookUp(element)
            Next
        End Sub
    End Class

    Public Class LabelArray
        Inherits BaseControlArray(Of Label)

        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            MyBase.New(container)
        End Sub
    End Class

    Public Class CheckBoxArray
        Inherits BaseControlArray(Of CheckBox)

        Public Event CheckStateChanged As EventHandler

        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            MyBase.New(container)
        End Sub

        Protected Overrides Sub HookUp(ByVal element As CheckBox)
            AddHandler element.CheckStateChanged, AddressOf OnCheckStateChanged
        End Sub

        Private Sub OnCheckStateChanged(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent CheckStateChanged(sender, e)
        End Sub
    End Class

    Public Class RadioButtonArray
        Inherits BaseControlArray(Of RadioButton)

        Public Event CheckedChanged As EventHandler

        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            MyBase.New(container)
        End Sub

        Protected Overrides Sub HookUp(ByVal element As RadioButton)
            AddHandler element.CheckedChanged, AddressOf OnCheckedChanged
        End Sub

        Private Sub OnCheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent CheckedChanged(sender, e)
        End Sub
    End Class

    Public Class ButtonArray
        Inherits BaseControlArray(Of Button)

        Public Event Click As EventHandler

        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            MyBase.New(container)
        End Sub

        Protected Overrides Sub HookUp(ByVal element As Button)
            AddHandler element.Click, AddressOf OnClick
        End Sub

        Private Sub OnClick(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent Click(sender, e)
        End Sub
    End Class

    Public Module Support

        ''' <summary>
        ''' VB6's Format. Numbers and the named date formats go to Strings.Format. A date in "General Date"
        ''' (or no format) shows only its date at midnight, as in VB6, which CStr does; a string that holds
        ''' a number or a date is formatted as that value, and any other string comes back unchanged.
        ''' </summary>
        Public Function Format(ByVal expression As Object, Optional ByVal style As String = "") As String
            If TypeOf expression Is String Then
                If IsNumeric(expression) Then
                    expression = CDbl(expression)
                ElseIf IsDate(expression) Then
                    expression = CDate(expression)
                Else
                    Return CStr(expression)
                End If
            End If
            If TypeOf expression Is Date AndAlso (style = "" OrElse String.Equals(style, "General Date", StringComparison.OrdinalIgnoreCase)) Then
                Return CStr(expression)
            End If
            Return Global.Microsoft.VisualBasic.Strings.Format(expression, style)
        End Function

        ' Screen resolution in pixels per inch, read once; a twip is 1/1440 inch.
        Private dpiX, dpiY As Single

        Private Sub ReadResolution()
            If dpiX > 0 Then Return
            Try
                Using g As Graphics = Graphics.FromHwnd(IntPtr.Zero)
                    dpiX = g.DpiX
                    dpiY = g.DpiY
                End Using
            Catch ex As Exception
                dpiX = 96
                dpiY = 96
            End Try
        End Sub

        Public Function TwipsToPixelsX(ByVal twips As Double) As Double
            ReadResolution()
            Return twips * dpiX / 1440
        End Function

        Public Function TwipsToPixelsY(ByVal twips As Double) As Double
            ReadResolution()
            Return twips * dpiY / 1440
        End Function

        Public Function PixelsToTwipsX(ByVal pixels As Double) As Double
            ReadResolution()
            Return pixels * 1440 / dpiX
        End Function

        Public Function PixelsToTwipsY(ByVal pixels As Double) As Double
            ReadResolution()
            Return pixels * 1440 / dpiY
        End Function

        ''' <summary>
        ''' A copy of the array as VB6 array assignment made it: structures in it get their own copies of
        ''' the arrays they hold (MD's LFD and its Force, COG, Supported), so changing the original later
        ''' leaves the copy as it was.
        ''' </summary>
        Public Function CopyArray(ByVal source As Array) As Array
            If source Is Nothing Then Return Nothing
            Dim copy As Array = CType(source.Clone(), Array)
            If source.Rank = 1 AndAlso HoldsArrays(source.GetType().GetElementType()) Then
                For i As Integer = copy.GetLowerBound(0) To copy.GetUpperBound(0)
                    copy.SetValue(CopyValue(copy.GetValue(i)), i)
                Next
            End If
            Return copy
        End Function

        Private Function HoldsArrays(ByVal type As Type) As Boolean
            Return type.IsArray OrElse (type.IsValueType AndAlso Not type.IsPrimitive AndAlso Not type.IsEnum)
        End Function

        Private Function CopyValue(ByVal value As Object) As Object
            If TypeOf value Is Array Then Return CopyArray(DirectCast(value, Array))
            If value Is Nothing OrElse Not value.GetType().IsValueType Then Return value
            ' A boxed structure: its array fields are replaced inside the box. It is held as ValueType,
            ' because passing an Object would hand SetValue a fresh copy of the box.
            Dim box As ValueType = DirectCast(value, ValueType)
            For Each field As System.Reflection.FieldInfo In box.GetType().GetFields(System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic)
                If HoldsArrays(field.FieldType) Then field.SetValue(box, CopyValue(field.GetValue(box)))
            Next
            Return box
        End Function

        ' ItemData of each ListBox: the number kept with each item, by item position.
        Private ReadOnly itemData As New Dictionary(Of ListBox, Dictionary(Of Integer, Integer))

        Public Sub SetItemData(ByVal list As ListBox, ByVal index As Integer, ByVal data As Integer)
            If index < 0 OrElse index >= list.Items.Count Then Throw New ArgumentOutOfRangeException("index")
            If Not itemData.ContainsKey(list) Then
                itemData(list) = New Dictionary(Of Integer, Integer)
                AddHandler list.Disposed, AddressOf ListDisposed
            End If
            itemData(list)(index) = data
        End Sub

        Public Function GetItemData(ByVal list As ListBox, ByVal index As Integer) As Integer
            If index < 0 OrElse index >= list.Items.Count Then Throw New ArgumentOutOfRangeException("index")
            Dim data As Integer
            If itemData.ContainsKey(list) Then itemData(list).TryGetValue(index, data)
            Return data
        End Function

        Private Sub ListDisposed(ByVal sender As Object, ByVal e As EventArgs)
            itemData.Remove(DirectCast(sender, ListBox))
        End Sub
    End Module

End Namespace
