' Stand-in for Crystal Reports' page margins (CrystalDecisions.Shared.PageMargins): a structure of
' margins in twips, which a report keeps through PrintOptions.ApplyPageMargins.
Namespace CrystalDecisions.Shared

    Public Structure PageMargins
        Public topMargin As Integer
        Public leftMargin As Integer
    End Structure

End Namespace
