''' <summary>
''' Types of the operator and tariff editor (the Telekomlar panel of frm_Main).
''' </summary>
Public Module DefaultMethodDefinitions

    ''' <summary>
    ''' The kind of item selected in tvOperator: its tag starts with O, T or P.
    ''' </summary>
    Public Enum SelectedItemEnum
        siOperator
        siTariff
        siPrefix
        siNothing
    End Enum

    ''' <summary>
    ''' The item selected in tvOperator, as SetItem reads it. strKey1 is the key of the operator,
    ''' tariff or prefix table (Guid text), strKey2 the whole node tag.
    ''' </summary>
    Public Structure TypeItem
        Public siItemType As SelectedItemEnum
        Public strName As String
        Public strDescription As String
        Public blnIsFixed As Boolean
        Public strKey1 As String
        Public strKey2 As String
    End Structure

    ''' <summary>
    ''' Colours of the grdDates cells: a weekday, a weekend day, a day with a prefix table that
    ''' goes on, a day with a prefix table for that day alone, and a day whose prefix table no
    ''' longer exists.
    ''' </summary>
    Public Class clsCellColorEnum
        Public Shared ReadOnly ccWeekday As Color = Color.White
        Public Shared ReadOnly ccWeekend As Color = Color.FromArgb(230, 230, 230)
        Public Shared ReadOnly ccRealRow As Color = Color.FromArgb(200, 240, 200)
        Public Shared ReadOnly ccSingleDay As Color = Color.FromArgb(255, 240, 180)
        Public Shared ReadOnly ccNonExist As Color = Color.FromArgb(255, 200, 200)
    End Class

End Module
