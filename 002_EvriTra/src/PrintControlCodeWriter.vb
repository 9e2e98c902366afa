Imports System.ComponentModel
Imports System.Globalization

''' <summary>
''' Writes the current settings of a FormPrintHelperComponent as Visual Basic statements, in the
''' form the designer writes them. Pasted into a With block for the component in a form's code,
''' they restore the settings.
''' </summary>
Friend Class PrintControlCodeWriter

    ''' <summary>
    ''' GetCode reads this component's settings by reflection, through its ProvideProperty
    ''' attributes and its matching Get methods.
    ''' </summary>
    Private _Component As FormPrintHelperComponent

    Public Sub New(ByVal component As FormPrintHelperComponent)
        Me._Component = component
    End Sub

    ''' <summary>
    ''' Asks for a file and writes the statements to it on OK. Cancel writes nothing.
    ''' </summary>
    Public Sub SaveAs()
        ' Using disposes the dialog once it closes, and DefaultExt gives a typed name without an
        ' extension the .vb ending.
        Using dialog As New SaveFileDialog
            dialog.DefaultExt = "vb"
            dialog.Filter = "Visual Basic code|*.vb|All files|*.*"
            If dialog.ShowDialog = DialogResult.OK Then
                ' GetCode runs only after OK, and WriteAllText replaces any existing file of that
                ' name.
                System.IO.File.WriteAllText(dialog.FileName, Me.GetCode)
            End If
        End Using
    End Sub

    ''' <summary>
    ''' For each printed control, one Set statement for each extender property whose receiver type
    ''' the control is, in name order as the designer writes them. The document's own settings
    ''' follow.
    ''' </summary>
    Public Function GetCode() As String
        Dim code As New System.Text.StringBuilder
        ' The attributes are copied into a list so that they can be sorted, because reflection
        ' does not promise their order.
        Dim provided As New List(Of ProvidePropertyAttribute)
        For Each attribute As ProvidePropertyAttribute In Me._Component.GetType.GetCustomAttributes(GetType(ProvidePropertyAttribute), True)
            provided.Add(attribute)
        Next
        ' The ordinal sort by name gives a fixed order, for example BoundingRectangle,
        ' DataOverflowAction, ForeColour, Print, which is the order of txtWishes' Set calls in the
        ' example form.
        provided.Sort(Function(a, b) String.CompareOrdinal(a.PropertyName, b.PropertyName))
        For Each ctl As Control In Me._Component.ControlsToPrint
            For Each attribute As ProvidePropertyAttribute In provided
                ' The receiver type name must resolve through Type.GetType; a control that is not
                ' an instance of that type gets no line for the property.
                If Type.GetType(attribute.ReceiverTypeName).IsInstanceOfType(ctl) Then
                    ' Calls the Get method of the ProvideProperty pair with the control as its
                    ' argument, and ToCode turns the returned value into source text.
                    Dim value As Object = Me._Component.GetType.GetMethod("Get" & attribute.PropertyName).Invoke(Me._Component, New Object() {ctl})
                    ' Controls are named as Me.<Name>, so the form where the code is pasted must
                    ' hold controls with the same names.
                    code.AppendLine(".Set" & attribute.PropertyName & "(Me." & ctl.Name & ", " & Me.ToCode(value) & ")")
                End If
            Next
        Next
        ' These document-wide settings come after every per-control line, always in this order.
        code.AppendLine(".DocumentName = " & Me.ToCode(Me._Component.DocumentName))
        code.AppendLine(".PaperKind = " & Me.ToCode(Me._Component.PaperKind))
        code.AppendLine(".Landscape = " & Me.ToCode(Me._Component.Landscape))
        code.AppendLine(".LogicalPages = " & Me.ToCode(Me._Component.LogicalPages))
        Return code.ToString
    End Function

    ''' <summary>
    ''' The Visual Basic expression that rebuilds a setting's value.
    ''' </summary>
    Private Function ToCode(ByVal value As Object) As String
        ' Nothing is tested first: it fails every TypeOf test below, and Convert.ToString would
        ' turn it into an empty string instead of the keyword.
        If value Is Nothing Then
            Return "Nothing"
        ElseIf TypeOf value Is String Then
            ' Each quote is doubled as VB literals need, so Say "hi" is written as "Say ""hi""".
            Return """" & CStr(value).Replace("""", """""") & """"
        ElseIf TypeOf value Is [Enum] Then
            ' FullName writes a nested type as Outer+Inner, so
            ' EvriTra.ControlPrintSetting+ControlPrintMethods becomes
            ' EvriTra.ControlPrintSetting.ControlPrintMethods.
            Dim typeName As String = value.GetType.FullName.Replace("+", ".")
            ' IsDefined is False for a combination of flags, such as FontStyle.Bold Or
            ' FontStyle.Italic with the value 3, which is then written as CType(3,
            ' System.Drawing.FontStyle).
            If [Enum].IsDefined(value.GetType, value) Then
                Return typeName & "." & value.ToString
            End If
            Return "CType(" & Convert.ToInt64(value) & ", " & typeName & ")"
        ElseIf TypeOf value Is Rectangle Then
            Dim r As Rectangle = CType(value, Rectangle)
            Return "New System.Drawing.Rectangle(" & r.X & ", " & r.Y & ", " & r.Width & ", " & r.Height & ")"
        ElseIf TypeOf value Is Color Then
            Dim c As Color = CType(value, Color)
            ' This is checked before IsNamedColor because a system colour is also a named colour,
            ' but it is reached through SystemColors, not Color.
            If c.IsSystemColor Then
                Return "System.Drawing.SystemColors." & c.Name
            ElseIf c.IsNamedColor Then
                Return "System.Drawing.Color." & c.Name
            End If
            ' Any other colour is written by its four channels, for example a half-transparent red
            ' as FromArgb(128, 255, 0, 0).
            Return "System.Drawing.Color.FromArgb(" & c.A & ", " & c.R & ", " & c.G & ", " & c.B & ")"
        ElseIf TypeOf value Is Font Then
            Dim f As Font = CType(value, Font)
            ' The size uses the invariant culture and the ! Single suffix, so 8.25 never comes out
            ' as 8,25 where the comma is the decimal mark; the style and unit go back through
            ' ToCode as enums.
            Return "New System.Drawing.Font(" & Me.ToCode(f.Name) & ", " & f.Size.ToString(CultureInfo.InvariantCulture) & "!, " & Me.ToCode(f.Style) & ", " & Me.ToCode(f.Unit) & ")"
        ElseIf TypeOf value Is Pen Then
            Dim p As Pen = CType(value, Pen)
            ' Only the pen's colour and width are carried into the expression.
            Return "New System.Drawing.Pen(" & Me.ToCode(p.Color) & ", " & p.Width.ToString(CultureInfo.InvariantCulture) & "!)"
        ElseIf TypeOf value Is List(Of Boolean) Then
            Dim flags As List(Of Boolean) = CType(value, List(Of Boolean))
            ' CStr gives True or False, both valid VB literals, so the list {True, False} becomes
            ' New Boolean() {True, False} inside the constructor call.
            Return "New System.Collections.Generic.List(Of Boolean)(New Boolean() {" & String.Join(", ", flags.ConvertAll(Function(flag) CStr(flag)).ToArray) & "})"
        ElseIf TypeOf value Is GridColumnFormatCollection Then
            Dim formats As GridColumnFormatCollection = CType(value, GridColumnFormatCollection)
            ' An empty collection gives a plain constructor call with no From list.
            If formats.Count = 0 Then
                Return "New EvriTra.GridColumnFormatCollection"
            End If
            Dim cells As New List(Of String)
            For Each format As CellFormat In formats
                ' Each format becomes an object initializer over CellFormat's five settings, each
                ' rebuilt through ToCode, including its Font.
                cells.Add("New EvriTra.CellFormat With {.Font = " & Me.ToCode(format.Font) & ", .VerticalAlignment = " & Me.ToCode(format.VerticalAlignment) & ", .HorizontalAlignment = " & Me.ToCode(format.HorizontalAlignment) & ", .ForeColour = " & Me.ToCode(format.ForeColour) & ", .BackColour = " & Me.ToCode(format.BackColour) & "}")
            Next
            Return "New EvriTra.GridColumnFormatCollection From {" & String.Join(", ", cells.ToArray) & "}"
        End If
        ' Numbers and Booleans end up here; the invariant culture keeps a decimal point, and
        ' LogicalPages = 2 is written as 2.
        Return Convert.ToString(value, CultureInfo.InvariantCulture)
    End Function

End Class
