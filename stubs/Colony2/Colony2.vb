' Stand-in for the analysis engine Colony2.exe, an outside program that can't be had here and is
' not rebuilt. Run in a project's folder, it reads Colony2.dat there (line 2 the output name, lines
' 3 and 4 the numbers of offspring and loci) and writes progress lines as the engine does: the
' iterate, then the current and the best value of each of the 11 series that the progress chart
' offers. The real engine, put beside Colony.exe under the same name, takes its place.
Module Colony2
    Const NumIterates As Integer = 5

    Function Main() As Integer
        If Not IO.File.Exists("Colony2.dat") Then
            Console.Error.WriteLine("Colony2: no Colony2.dat in " & Environment.CurrentDirectory)
            Return 1
        End If
        Dim Lines() As String = IO.File.ReadAllLines("Colony2.dat")
        Dim OutputName As String = Lines(1).Split("!"c)(0).Trim().Trim("'"c, """"c)
        Dim Offspring As Integer = CInt(Lines(2).Split({" "c, "!"c}, StringSplitOptions.RemoveEmptyEntries)(0))
        Dim Loci As Integer = CInt(Lines(3).Split({" "c, "!"c}, StringSplitOptions.RemoveEmptyEntries)(0))
        Dim Best() As Double = Nothing
        For Iterate As Integer = 1 To NumIterates
            Threading.Thread.Sleep(300)
            Dim Current() As Double = Series(Offspring, Loci, Iterate)
            ' The best configuration is the one with the highest log likelihood so far.
            If Best Is Nothing OrElse Current(0) > Best(0) Then Best = Current
            Dim Line As String = Iterate.ToString(CultureInfo.InvariantCulture)
            For k As Integer = 0 To Current.Length - 1
                Line &= " " & Current(k).ToString(CultureInfo.InvariantCulture) & " " & Best(k).ToString(CultureInfo.InvariantCulture)
            Next
            Console.WriteLine(Line)
        Next
        Console.WriteLine("Colony2 finished: " & NumIterates & " iterates, output " & OutputName)
        Return 0
    End Function

    ''' <summary>
    ''' LogLikelihood, #PaternalFamily, #MaternalFamily, #Cluster, #FullsibFamily, #HalfsibDyad,
    ''' #FullsibDyad, #AssignedMale, #AssignedFemale, #DadAssignedOffspring, #MumAssignedOffspring at
    ''' an iterate: the likelihood rises, with a dip every third iterate, and the families merge as
    ''' it rises.
    ''' </summary>
    Function Series(ByVal Offspring As Integer, ByVal Loci As Integer, ByVal Iterate As Integer) As Double()
        Dim LogL As Double = -Offspring * Loci * (1 + 1 / Iterate + If(Iterate Mod 3 = 0, 0.5, 0))
        Dim Families As Integer = Math.Max(1, Offspring \ (1 + Iterate Mod 4))
        Dim FullsibFamilies As Integer = Math.Max(1, Families + (Offspring - Families) \ 2)
        Dim Fullsibs As Integer = Offspring - FullsibFamilies
        Dim Assigned As Integer = Math.Min(Offspring, Iterate)
        Return {LogL, Families, Families, Math.Max(1, Families \ 2), FullsibFamilies, Offspring - Families, Fullsibs, Math.Min(Families, Assigned), Math.Min(Families, Assigned), Assigned, Assigned}
    End Function
End Module
