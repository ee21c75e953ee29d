''' <summary>
''' Runs each record of the library on the tokens of one line, given as arguments (four or more).
''' </summary>
Module Program
    Sub Main(ByVal args() As String)
        Dim oContainer As New Records.Container(Nothing) With {.Text = "alpha"}
        Dim oFilter As New Records.Filter(Nothing) With {.Key = "Alpha"}
        Dim oTagged As New Records.Tagged(Nothing) With {.Label = "gamma"}
        Dim oRule As New Records.Rule(Nothing) With {.Limit = 40}
        Dim oPattern As New Records.PatternRule(Nothing) With {.Match = Regex.Match("alpha beta", "\w+")}
        Dim oRecord As New Records.Record(Nothing) With {.Name = "record", .Rank = 2,
            .Extra = New Records.Container(Nothing) With {.Rules = New Records.Rule(Nothing) With {.Measure = New Records.Metrics(Nothing) With {.Tag = "-r-", .Weight = 4, .Depth = 1}}}}
        Dim oSnapshot As New Records.Snapshot(Nothing) With {.Title = "snapshot", .Priority = 5,
            .Details = New Records.Container(Nothing) With {.Rules = New Records.Rule(Nothing) With {.Measure = New Records.Metrics(Nothing) With {.Tag = "-s-", .Weight = 3, .Depth = 6}}}}

        Console.WriteLine("Matches (Text alpha, token 1): " & oContainer.Matches(args))
        Console.WriteLine("Validate (Key Alpha, token 1): " & oFilter.Validate(args))
        Console.WriteLine("Check (Label gamma, token 3): " & oTagged.Check(args))
        Console.WriteLine("ExceedsLimit (Limit 40, token 4): " & oRule.ExceedsLimit(args))
        Console.WriteLine("MatchesPattern (match in ""alpha beta"", token 1): " & oPattern.MatchesPattern(args))
        Console.WriteLine("Description (Rank 2, Weight 4, Depth 1): " & oRecord.Description())
        Console.WriteLine("Summary (Priority 5, Weight 3, Depth 6): " & oSnapshot.Summary())
    End Sub
End Module
