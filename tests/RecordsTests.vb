''' <summary>
''' The 002_App jobs through the records and holders as they are joined.
''' </summary>
Public Class RecordsTests
    <Fact>
    Public Sub ComparisonsUseTheirOwnTokenAndCaseCounts()
        Dim oContainer As New Records.Container(Nothing) With {.Text = "alpha"}
        Dim oFilter As New Records.Filter(Nothing) With {.Key = "alpha"}
        Dim oTagged As New Records.Tagged(Nothing) With {.Label = "alpha"}
        Assert.True(oContainer.Matches({"alpha", "x", "y"}))
        Assert.False(oContainer.Matches({"Alpha", "alpha", "alpha"}))
        Assert.True(oFilter.Validate({"alpha", "x", "y"}))
        Assert.False(oFilter.Validate({"ALPHA", "alpha", "alpha"}))
        Assert.True(oTagged.Check({"x", "y", "alpha"}))
        Assert.False(oTagged.Check({"alpha", "alpha", "Alpha"}))
    End Sub

    <Fact>
    Public Sub ExceedsLimitOnlyAboveLimitAndNeedsANumber()
        Dim oRule As New Records.Rule(Nothing) With {.Limit = 40}
        Assert.True(oRule.ExceedsLimit({"a", "b", "c", "41"}))
        Assert.False(oRule.ExceedsLimit({"a", "b", "c", "40"}))
        Assert.False(oRule.ExceedsLimit({"a", "b", "c", "39"}))
        Assert.Throws(Of InvalidCastException)(Function() oRule.ExceedsLimit({"a", "b", "c", "x41"}))
    End Sub

    <Fact>
    Public Sub MatchesPatternComparesWithTheMatch()
        Dim oPattern As New Records.PatternRule(Nothing) With {.Match = Regex.Match("alpha beta", "\w+")}
        Assert.True(oPattern.MatchesPattern({"alpha"}))
        Assert.False(oPattern.MatchesPattern({"beta"}))
    End Sub

    <Fact>
    Public Sub DescriptionAndSummaryHoldNamesTagsAndNumbers()
        Dim oRecord As New Records.Record(Nothing) With {.Name = "record", .Rank = 2,
            .Extra = New Records.Container(Nothing) With {.Rules = New Records.Rule(Nothing) With {.Measure = New Records.Metrics(Nothing) With {.Tag = "-r-", .Weight = 4, .Depth = 1}}}}
        Dim oSnapshot As New Records.Snapshot(Nothing) With {.Title = "snapshot", .Priority = 5,
            .Details = New Records.Container(Nothing) With {.Rules = New Records.Rule(Nothing) With {.Measure = New Records.Metrics(Nothing) With {.Tag = "-s-", .Weight = 3, .Depth = 6}}}}
        Assert.Equal("record-r-75", oRecord.Description())
        Assert.Equal("snapshot-s-145", oSnapshot.Summary())
    End Sub

    <Fact>
    Public Sub HoldersGiveBackTheirItemsAndTheReplacedValue()
        Dim oHolder As New App.Ui.ValueHolder(Of Integer, String, Boolean, String)(1, "two", True, "four")
        oHolder.SetValue("new")
        Assert.Equal(Tuple.Create(1, "two", True), Tuple.Create(oHolder.Item1, oHolder.Item2, oHolder.Item3))
        Assert.Equal("new", oHolder.GetValue())
        Dim oWide As New App.Ui.WideValueHolder(Of Integer, Integer, Integer, Integer, Integer, String)(1, 2, 3, 4, 5, "six")
        Assert.Equal(Tuple.Create(1, 2, 3, 4, 5), Tuple.Create(oWide.Item1, oWide.Item2, oWide.Item3, oWide.Item4, oWide.Item5))
        Assert.Equal("six", oWide.GetValue())
    End Sub
End Class
