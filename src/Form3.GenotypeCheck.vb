' Validates genotype data for offspring, male candidates or female candidates before the analysis
' runs, and handles a few controls on the genotype pages. CheckGenotypeData first validates the
' count text box through CheckNumIndivInput. It then checks IDs taken from the list view and
' re-reads the saved genotype file line by line, checking column counts, allele formats,
' dominant-marker values and ploidy. After that pass it checks alleles against the
' allele-frequency list, reports individuals with few scored loci and identical genotypes, and
' compares candidates with offspring that share their ID. Errors come back as text in
' MyErrorMessage, which is empty on success.
Imports System.IO

Partial Public Class Form3

    Inherits System.Windows.Forms.Form

#Region "  PageCheck  "

#Region "  Checking Genotypes  "
    ''' <summary>
    ''' intRows and intColumns are returned by reference and give the rows checked and the expected
    ''' fields per file line. The first count check treats any non-empty incoming MyErrorMessage as
    ''' a failure, so callers must pass it empty. Every failure after the count check jumps to one
    ''' of two labels at the end, and the message is then shown in the status strip.
    ''' </summary>
    Private Sub CheckGenotypeData(ByRef intColumns As Integer, ByRef intRows As Integer, ByVal MyTextBox As TextBox, ByVal MyListView As ListView, ByVal IndivType As String, ByRef MyErrorMessage As String, ByVal minimumNum As Integer)

        Dim fileFullName, CheckGenotypeTips As String
        Dim ErrorFlag As Integer
        Cursor.Current = Cursors.WaitCursor
        Application.DoEvents()

        ' Any IndivType other than "offspring" or "candidate male" reads FemaleGenotype.txt.
        If IndivType = "offspring" Then
            fileFullName = ProjectPath & "\OffspringGenotype.txt"
        ElseIf IndivType = "candidate male" Then
            fileFullName = ProjectPath & "\MaleGenotype.txt"
        Else
            fileFullName = ProjectPath & "\FemaleGenotype.txt"
        End If

        CheckGenotypeTips = vbNewLine & "Please check & correct genotype data and then reload."

        ' If the count is invalid, the method returns at once with the fixed text "With Error".
        ' The status strip is not touched and intRows and intColumns are left unchanged.
        CheckNumIndivInput(ErrorFlag, MyTextBox, IndivType, minimumNum)
        If ErrorFlag <> 0 Then
            MyErrorMessage = "With Error"
            Exit Sub
        End If

        Dim NumberLoaded As Integer

        NumberLoaded = MyListView.Items.Count
        If NumberLoaded < 1 Then
            MyErrorMessage = IndivType & " genotype data not loaded!"
        ElseIf NumberLoaded <> CInt(MyTextBox.Text) Then
            MyErrorMessage = "Number of " & IndivType & " in the text box, " & MyTextBox.Text & ", is not equal to the number (" & NumberLoaded.ToString & ") of " & IndivType & " with genotypes!" & CheckGenotypeTips
        End If
        If MyErrorMessage <> "" Then GoTo ExitBecauseOfOneError

        Dim NumberOfLoci As Integer

        NumberOfLoci = CInt(NumberOfMarker.Text)

        ' AllelesPerLocus holds the number of allele columns, 1 or 2, that each locus occupies in
        ' a file line.
        Dim AllelesPerLocus(NumberOfLoci - 1) As Byte, AlleleColumns As Integer

        Dim k As Integer


        ' In this case every male locus takes a single allele column, so the allele columns equal
        ' the number of loci.
        If (Not Diploid.Checked) And IndivType = "candidate male" Then   'indicates monoecious and thus male genotypes 
            For k = 0 To NumberOfLoci - 1
                AllelesPerLocus(k) = 1
            Next
            AlleleColumns = NumberOfLoci
        Else
            AlleleColumns = 0  'number of columns for 1st diploid chromosome
            ' A SameMarkerType other than 2 applies one type to all loci: 0 gives 2 columns per
            ' locus and 1 gives one. For example, 10 loci with SameMarkerType 0 gives 20 allele
            ' columns. A value of 2 takes the type of each locus from MarkerDom.
            If SameMarkerType <> 2 Then
                For k = 0 To NumberOfLoci - 1
                    AllelesPerLocus(k) = 2 - SameMarkerType
                Next
                AlleleColumns = NumberOfLoci * AllelesPerLocus(0)
            Else
                For k = 0 To NumberOfLoci - 1
                    AllelesPerLocus(k) = 2 - MarkerDom(k)
                    AlleleColumns = AlleleColumns + AllelesPerLocus(k)
                Next
            End If
        End If


        intRows = MyListView.Items.Count

        Dim DomHap_Dip As Integer = 0
        If IndivType = "offspring" Then DomHap_Dip = DomHapDip 'Check if the offspring genotype has a haploid/diploid indicator
        ' Each line holds the ID, an optional ploidy column (offspring only) and the allele
        ' columns. For example, 10 two-column loci with DomHapDip = 1 gives 1 + 1 + 20 = 22
        ' fields.
        intColumns = AlleleColumns + 1 + DomHap_Dip

        ' intRows is at least 1 here, because an empty list view has already exited, so these
        ' arrays are never sized -1.
        Dim IDString(intRows - 1) As String 'To temprarily store individual ID. 
        Dim IDIndex(intRows - 1) As Integer 'to locate the original index of an elemnet of IDString() in Array.Sort if IDString() is sorted later.
        ' A non-zero entry marks a locus as dominant. The checks below limit such a locus to the
        ' values 0, 1 and 2.
        Dim TmpSameMarkerType(NumberOfLoci - 1) As Byte
        If SameMarkerType <> 2 Then
            For k = 0 To NumberOfLoci - 1
                TmpSameMarkerType(k) = SameMarkerType
            Next
        Else
            For k = 0 To NumberOfLoci - 1
                TmpSameMarkerType(k) = MarkerDom(k)
            Next
        End If

        Dim ss As String
        Dim Index, Index2 As Integer

        For Index = 0 To intRows - 1
            With MyListView.Items(Index)

                IDString(Index) = Trim(.SubItems.Item(0).Text)
                If IDString(Index).Length > 20 Then
                    MyErrorMessage = "The length of individualID " & (Index + 1) & ", " & IDString(Index) & ", is longer than the maximum of 20!" & CheckGenotypeTips
                    GoTo ExitBecauseOfOneError
                End If

                ' Rows are stored 1-based so that messages can quote the row number the user sees.
                IDIndex(Index) = Index + 1

                If DomHap_Dip = 1 Then
                    ss = .SubItems.Item(1).Text
                    If ss <> "1" AndAlso ss <> "2" Then
                        MyErrorMessage = "Offspring " & (Index + 1) & ", " & IDString(Index) & ", is neither diploid (2) nor haploid (1)!" & CheckGenotypeTips
                        GoTo ExitBecauseOfOneError
                    End If
                End If
            End With
        Next


        'To find individuals with duplicated Ids
        Array.Sort(IDString, IDIndex)
        ' After the paired sort, equal IDs sit next to each other, so comparing neighbours finds
        ' any duplicate. IDIndex moves with the IDs and still gives the original 1-based rows for
        ' the message.
        For Index = 1 To intRows - 1
            If (IDString(Index) = IDString(Index - 1)) Then
                MyErrorMessage = "Individuals " & (IDIndex(Index - 1)) & " and " & (IDIndex(Index)) & " have the same identification, " & IDString(Index) & "!" & CheckGenotypeTips
                GoTo ExitBecauseOfOneError
            End If
        Next

        'check the gnotypes 
        SetStatusStrip("Checking " & IndivType & " genotype data", intRows - 1)

        ' ListIndv counts, for each individual, the loci whose first allele is positive. The count
        ' stops at 99 so it fits in a Byte.
        Dim ListIndv As Byte()
        Dim AllelesPerMarker(NumberOfLoci - 1) As Integer
        ReDim ListIndv(intRows - 1)

        Dim GivenHasDom As Boolean
        'check the included gnotypes
        GivenHasDom = False
        ' -1 means no allele has been recorded for the locus yet. The value is the last used
        ' column of AlleleMatrix for that locus.
        For Index2 = 0 To NumberOfLoci - 1
            AllelesPerMarker(Index2) = -1

            If TmpSameMarkerType(Index2) <> 0 Then GivenHasDom = True
        Next

        ' Each row collects the distinct positive alleles seen at one locus. Columns are added
        ' only through ReDim Preserve on the last dimension.
        Dim AlleleMatrix(NumberOfLoci - 1, 9) As Integer
        Dim Max As Integer = 200
        ' CheckAll decides whether the duplicate-genotype key is the whole line or only the first
        ' 2*Max allele fields. For example, 300 loci with 5000 rows gives 1,500,000, within the
        ' limit, so all loci are used. With 20000 rows only the first 400 fields are used.
        Dim CheckAll As Boolean = (NumberOfLoci <= Max Or (intRows <= 10000 And NumberOfLoci * intRows <= 10000000))
        Dim UniqueGenotype(intRows - 1) As String

        Dim intIndiv As Integer = 1

        Dim fs As New FileStream(fileFullName, FileMode.Open, FileAccess.Read)
        Dim sr As New StreamReader(fs)

        Dim strg As String = "", SpacingChar As String = ""
        Dim itemList As String() = {"$$$$", IndivType}
        Dim LastAllele As String = ""
        Dim LastInteger As Integer = 0

        Dim ThisAllele As String = ""

        Dim j, p, MissingIndv As Integer

        ' The first line of the file is read and thrown away before the loop. Each following line
        ' is taken to belong to the list view row with the same index.
        strg = sr.ReadLine

        For Index = 0 To intRows - 1
            ToolStripProgressBar4.Value = Index
            Cursor.Current = Cursors.WaitCursor

            Windows.Forms.Application.DoEvents()

            Try  'To read genotypes of an individual
                strg = Trim(sr.ReadLine)
            Catch ex As Exception
                MyErrorMessage = ex.Message
                GoTo CloseFiles
            End Try

            ' The separator is detected once, from the first data line, and reused for every later
            ' line.
            If SpacingChar = "" Then FindSPT(strg, SpacingChar)

            Dim Tmp() As String = strg.Split(SpacingChar)

            If Tmp.Length <> intColumns Then
                MyErrorMessage = "The number of genotypes of individual " & Index + 1 & ", " & IDString(Index) & ", is NOT " & NumberOfLoci & " as given in the text box of page 2!" & CheckGenotypeTips
                GoTo CloseFiles
            End If

            ' IDString was sorted for the duplicate check. Here it is overwritten with IDs in file
            ' order, which the candidate-offspring comparison later relies on.
            IDString(Index) = Tmp(0)

            ' If not every locus is used, the key is built from at most 2*Max fields after the ID,
            ' joined by single spaces. Otherwise the key is the raw remainder of the line after
            ' the first separator.
            If Not CheckAll Then
                Dim GenotypeBuilder As New System.Text.StringBuilder
                Dim LastColumn As Integer = Math.Min(2 * Max, intColumns - 1)
                Dim c As Integer
                For c = 1 To LastColumn
                    GenotypeBuilder.Append(Tmp(c) & " ")
                Next
                UniqueGenotype(Index) = GenotypeBuilder.ToString.Trim
                GenotypeBuilder.Remove(0, GenotypeBuilder.Length)
            Else
                UniqueGenotype(Index) = strg.Substring(strg.IndexOf(SpacingChar) + 1)
            End If

            ' Index2 starts at the ploidy-column offset, so the first increment lands on the first
            ' allele field, which is field 1 or 2.
            Index2 = DomHap_Dip
            MissingIndv = 0
            ' Row p holds allele copy p of each locus, and column j holds the locus.
            Dim Genotypes(1, NumberOfLoci - 1) As Integer

            ListIndv(Index) = 0

            For j = 0 To NumberOfLoci - 1

                For p = 0 To AllelesPerLocus(j) - 1
                    Index2 = Index2 + 1
                    ThisAllele = Tmp(Index2)
                    If ThisAllele = "-1" Then ThisAllele = "0"

                    ' itemList(1) is IndivType itself, so -99 is accepted only as the second
                    ' allele (p = 1). It is kept as -99 and flags the individual for the ploidy
                    ' check after the loci loop.
                    If IndivType = itemList(p) AndAlso ThisAllele = "-99" Then
                        Genotypes(p, j) = -99
                        MissingIndv = 1
                    ElseIf ThisAllele = LastAllele AndAlso Not (TmpSameMarkerType(j) <> 0 AndAlso LastInteger > 2) Then
                        Genotypes(p, j) = LastInteger
                    Else
                        ' ConvertTextToInteger writes its result into intIndiv, and a negative
                        ' result is reported as an allele format error.
                        ConvertTextToInteger(ThisAllele, intIndiv, 0)
                        If intIndiv < 0 Then
                            Dim MarkerText As String
                            GetMarkerID(j, MarkerText)
                            MyErrorMessage = "Locus " & (j + 1).ToString & ", " & MarkerText & ", of individual " & Index + 1 & ", " & IDString(Index) & ", has incorrect allele format!" & vbNewLine & "An allele should be denoted by an Integer (0~999999999)." & CheckGenotypeTips
                            GoTo CloseFiles
                        ElseIf GivenHasDom AndAlso TmpSameMarkerType(j) <> 0 AndAlso intIndiv > 2 Then
                            Dim MarkerText As String
                            GetMarkerID(j, MarkerText)
                            MyErrorMessage = "Individual " & (Index + 1).ToString & ", " & IDString(Index) & ", at locus " & (j + 1).ToString & ", " & MarkerText & ", has a value = " & intIndiv.ToString & ". However, the locus is indicated as dominant marker so only 3 phenotype values are possible (1: dominant, 2: recessive, 0: missing)!" & vbNewLine & CheckGenotypeTips
                            GoTo CloseFiles
                        Else
                            Genotypes(p, j) = intIndiv
                            LastAllele = ThisAllele
                            LastInteger = intIndiv
                        End If
                    End If


                    If (AlleleFrequencyKnown.Checked) Then
                        If Genotypes(p, j) > 0 Then
                            Dim Found As Integer = 0
                            ' With AllelesPerMarker(j) at -1, this loop does not run, so the first
                            ' allele of a locus is always added.
                            For k = 0 To AllelesPerMarker(j)
                                If AlleleMatrix(j, k) = Genotypes(p, j) Then
                                    Found = 1
                                    Exit For
                                End If
                            Next
                            If Found = 0 Then
                                AllelesPerMarker(j) += 1
                                ' Up to 127 distinct alleles fit, at indices 0 to 126. The 128th
                                ' gets index 127 and fails.
                                If AllelesPerMarker(j) > 126 Then
                                    MyErrorMessage = "Locus " & (j + 1).ToString & " has more than the maximal number of 127 alleles!"
                                    GoTo CloseFiles
                                Else
                                    ' The matrix grows with 5 spare columns past the new index.
                                    ' For example, an upper bound of 9 and a new index of 10 gives
                                    ' a new upper bound of 15.
                                    If AlleleMatrix.GetUpperBound(1) < AllelesPerMarker(j) Then
                                        ReDim Preserve AlleleMatrix(NumberOfLoci - 1, AllelesPerMarker(j) + 5)
                                    End If
                                    AlleleMatrix(j, AllelesPerMarker(j)) = Genotypes(p, j)
                                End If
                            End If
                        End If
                    End If

                Next

                If ListIndv(Index) < 99 Then
                    If Genotypes(0, j) > 0 Then
                        ListIndv(Index) += 1
                    End If
                End If


            Next 'for next locus

            ' PhenotypeIndex counts loci in three groups: missing (index 0), haploid-coded with a
            ' -99 second allele (index 1), and with two scored alleles (index 2). An individual
            ' with no scored locus fails. One that mixes haploid and diploid loci also fails,
            ' because its ploidy cannot be decided.
            If MissingIndv = 1 Then
                Dim PhenotypeIndex(2) As Integer
                For j = 0 To NumberOfLoci - 1
                    If Genotypes(0, j) < 1 Then
                        PhenotypeIndex(0) = PhenotypeIndex(0) + 1
                    Else
                        If AllelesPerLocus(j) > 1 Then
                            If Genotypes(1, j) = -99 Then
                                PhenotypeIndex(1) = PhenotypeIndex(1) + 1
                            ElseIf Genotypes(1, j) < 1 Then
                                PhenotypeIndex(0) = PhenotypeIndex(0) + 1
                            Else
                                PhenotypeIndex(2) = PhenotypeIndex(2) + 1
                            End If
                        End If
                    End If
                Next
                If PhenotypeIndex(0) = NumberOfLoci Then
                    MyErrorMessage = "Offspring " & IDString(Index) & " has no genotype data and should be removed!"
                    GoTo CloseFiles
                ElseIf PhenotypeIndex(1) > 0 AndAlso PhenotypeIndex(2) > 0 Then
                    MyErrorMessage = "Offspring " & IDString(Index) & " has incorrect genotypes: Unable to determine its ploidy!"
                    GoTo CloseFiles
                End If
            ElseIf minimumNum > 0 Then 'to check direactly here if an individual has genotype data or not for individual given in the files FemaleList.txt and ...
                Dim missing As Integer = 0
                Index2 = 0
                j = -1
                While Index2 < AlleleColumns

                    Index2 = Index2 + 1
                    j = j + 1
                    If Convert.ToInt32(Tmp(Index2)) <= 0 Then
                        missing = missing + 1
                    ElseIf AllelesPerLocus(j) = 2 AndAlso Convert.ToInt32(Tmp(Index2 + 1)) <= 0 Then
                        missing = missing + 1
                    Else
                        Exit While
                    End If

                    Index2 = Index2 + AllelesPerLocus(j) - 1

                End While
                ' missing reaches NumberOfLoci only if no locus stopped the scan early.
                If missing = NumberOfLoci Then
                    MyErrorMessage = "Individual " & Index + 1 & ", " & MyListView.Items(Index).SubItems(0).Text & ",  has either incorrect genotype format or all genotypes missing!" & vbNewLine & "In the latter case, remove the individual and then reload."

                    GoTo CloseFiles
                End If
            End If
        Next

        ' This is the normal close of the file after all rows are read. The error paths close it
        ' at the CloseFiles label instead.
        sr.Close()
        fs.Close()


        'To finish checking extra genotypes
        nullStatusStrip("")
        'checking alleles that are in genotype data but missing in allele frequency data
        If (AlleleFrequencyKnown.Checked) Then
            ' Allele values for locus j are read from row j*2 of AlleleFrequencyListView. A value
            ' found there is negated as a marker, so any value still positive afterwards is
            ' missing from the frequency data.
            SetStatusStrip("Checking if alleles in " & IndivType & " genotypes is missing from frequency data or not", NumberOfLoci - 1)
            For j = 0 To NumberOfLoci - 1
                ToolStripProgressBar4.Value = j
                Cursor.Current = Cursors.WaitCursor

                Windows.Forms.Application.DoEvents()

                Dim ThisRow As ListViewItem = AlleleFrequencyListView.Items.Item(j * 2)
                For p = 0 To AllelesPerMarker(j)
                    Index2 = AlleleMatrix(j, p)
                    For k = 0 To ThisRow.SubItems.Count - 1
                        If CInt(ThisRow.SubItems.Item(k).Text) = Index2 Then
                            Index2 = -Index2
                            Exit For
                        End If
                    Next
                    If Index2 > 0 Then
                        MyErrorMessage = "Allele " & Index2.ToString & " at locus " & j + 1 & " appears In genotype data, but Is absent from  population allele frequency data!"
                        GoTo ExitBecauseOfOneError
                    End If
                Next
                ThisRow = Nothing
            Next
            nullStatusStrip("")
            Cursor.Current = Cursors.WaitCursor
            Windows.Forms.Application.DoEvents()
        End If

        'giving information about individual with missing loci
        Dim MissingDataInCndt As String = ""
        ' This lists individuals scored at 0, 1 or 2 loci, with fewer counts when there are fewer
        ' loci. For example, with one locus only the count 0 is reported. The message is
        ' information only and does not stop the check.
        For intIndiv = 0 To Math.Min(2, NumberOfLoci - 1)
            strg = ""
            For Index = 0 To intRows - 1
                If ListIndv(Index) = intIndiv Then
                    If strg.Length > 0 Then strg = strg & ","
                    strg = strg & MyListView.Items(Index).SubItems(0).Text
                End If
            Next
            If strg.Length > 0 Then
                strg = "Individuals With data at only " & intIndiv.ToString & " loci:" & vbNewLine & strg
                MissingDataInCndt = MissingDataInCndt & vbNewLine & vbNewLine & strg
            End If
        Next
        If MissingDataInCndt.Length > 0 Then
            MsgBox(MissingDataInCndt, MsgBoxStyle.Information, "Missing data")
        End If

        ' Keys are sorted together with their row numbers, so identical genotypes become adjacent.
        ' The inner loop groups equal neighbours and stops at the first different key. UniqueFlag
        ' keeps rows already grouped from starting a new set. For example, sorted keys A, A, A, B
        ' give one set of three rows. Only the first five sets are written out, followed by a
        ' count of the rest.
        With MyListView
            Dim LastIndex As Integer = .Items.Count - 1
            Dim UniqueFlag(LastIndex) As Byte
            For j = 0 To LastIndex
                UniqueFlag(j) = 0
            Next
            Dim DuplicateInfo As String = ""
            ' When not every locus is used, the key covers 2*Max fields, which is Max loci at two
            ' columns each.
            Dim PartialLociList As String = If(CheckAll, "all " & NumberOfLoci.ToString, "the 1st " & Max.ToString) & " loci."

            SetStatusStrip("Checking duplicated " & IndivType & " genotypes at " & PartialLociList, LastIndex)

            Dim NumberOfDuplicate As Integer = 0

            Dim RowIndex(LastIndex) As Integer, SortedGenotype(LastIndex) As String
            For j = 0 To LastIndex
                SortedGenotype(j) = UniqueGenotype(j)
                RowIndex(j) = j
            Next

            Array.Sort(SortedGenotype, RowIndex)

            For Index = 0 To LastIndex
                ToolStripProgressBar4.Value = Index
                Windows.Forms.Application.DoEvents()
                If UniqueFlag(Index) = 0 Then
                    Dim DuplicateInd As String = ""
                    For j = Index + 1 To LastIndex
                        If UniqueFlag(j) = 0 Then
                            If SortedGenotype(Index) = SortedGenotype(j) Then
                                If DuplicateInd.Length > 0 Then
                                    DuplicateInd = DuplicateInd & "," & .Items(RowIndex(j)).SubItems(0).Text
                                Else
                                    DuplicateInd = .Items(RowIndex(j)).SubItems(0).Text
                                End If
                                UniqueFlag(j) = 1
                            Else
                                Exit For
                            End If
                        End If
                    Next

                    If DuplicateInd.Length > 0 Then
                        NumberOfDuplicate = NumberOfDuplicate + 1
                        If NumberOfDuplicate <= 5 Then
                            If DuplicateInfo.Length > 0 Then
                                DuplicateInfo = DuplicateInfo & "," & vbNewLine & "{" & .Items(RowIndex(Index)).SubItems(0).Text & "," & DuplicateInd & "}"
                            Else
                                DuplicateInfo = "{" & .Items(RowIndex(Index)).SubItems(0).Text & "," & DuplicateInd & "}"
                            End If
                        End If
                    End If
                End If
            Next

            nullStatusStrip("")

            If DuplicateInfo.Length > 0 Then
                If NumberOfDuplicate > 5 Then DuplicateInfo = DuplicateInfo & vbNewLine & vbNewLine & (NumberOfDuplicate - 5).ToString & " more sets of individuals with identical genotypes are not listed here"

                DuplicateInfo = "Sets of individuals with identical genotypes at " & PartialLociList & ":" & vbNewLine & DuplicateInfo

                MsgBox(DuplicateInfo, MsgBoxStyle.Information, "Identical multilocus genotypes!")
            End If
        End With

        AllelesPerLocus = Nothing
        AlleleMatrix = Nothing
        AllelesPerMarker = Nothing
        ListIndv = Nothing


        'Checking unique genotype
        If NumberOfLoci < 10000 And (MyListView Is MaleGTypeListView Or MyListView Is FemaleGTypeListView) Then
            Dim OffGRows As Integer = OffGTypeListView.Items.Count
            For Index = 0 To intRows - 1
                ' IDString now holds file-order IDs. Resetting IDIndex to 0-based positions before
                ' sorting lets a sorted position be mapped back to its candidate row.
                IDIndex(Index) = Index
            Next

            Array.Sort(IDString, IDIndex)

            'To locate offspring individuals that have the given genotypes of given candidates 
            Dim OffspringForGivenCndID(OffGRows - 1) As Integer
            Dim GivenCndExist As Boolean
            GivenCndExist = False

            For Index = 0 To OffGRows - 1
                Dim CndID As String = OffGTypeListView.Items(Index).SubItems(0).Text
                Dim IndexOfOffspringForGivenCnd As Integer = -1
                ' LocateOffspring searches the sorted IDs. If its result falls outside 0 to
                ' intRows-1, a linear Array.IndexOf on the same sorted array is tried instead.
                LocateOffspring(IDString, intRows - 1, CndID, IndexOfOffspringForGivenCnd)
                If IndexOfOffspringForGivenCnd < 0 Or IndexOfOffspringForGivenCnd > intRows - 1 Then

                    IndexOfOffspringForGivenCnd = Array.IndexOf(IDString, CndID)
                End If
                If IndexOfOffspringForGivenCnd < 0 Or IndexOfOffspringForGivenCnd > intRows - 1 Then
                    ' -1 means no candidate carries this offspring's ID, so the offspring line is
                    ' skipped below.
                    OffspringForGivenCndID(Index) = -1
                Else
                    OffspringForGivenCndID(Index) = IndexOfOffspringForGivenCnd
                    GivenCndExist = True
                End If
            Next

            If GivenCndExist Then
                SetStatusStrip("Checking if offspring genotypes are duplicated in " & IndivType & " genotypes or not", OffGRows - 1)
                'To find genotype of given cnd and compared with genotype of offspring
                SpacingChar = " "
                Dim FindCndIndex As Integer = 0
                ' The offspring file is read with its first line skipped, line by line in step
                ' with OffGTypeListView rows. Commas are turned into spaces and the separator is
                ' fixed to a space.
                fs = New FileStream(OffGtypeFileName, FileMode.Open, FileAccess.Read)
                sr = New StreamReader(fs)
                strg = sr.ReadLine

                For Index = 0 To OffGRows - 1
                    ToolStripProgressBar4.Value = Index
                    Cursor.Current = Cursors.WaitCursor

                    Windows.Forms.Application.DoEvents()

                    Try  'To read genotypes of an individual
                        strg = sr.ReadLine
                    Catch ex As Exception
                        MyErrorMessage = ex.Message
                        GoTo CloseFiles
                    End Try

                    Dim CndID As String = OffGTypeListView.Items(Index).SubItems(0).Text
                    Dim IndexOfOffsp As Integer = OffspringForGivenCndID(Index)
                    If IndexOfOffsp >= 0 Then
                        Dim OriginalIndexOffsp As Integer = IDIndex(IndexOfOffsp)
                        If strg.Contains(",") Then strg = strg.Replace(",", " ")
                        'Mark the beginning location of a genotype line
                        FindCndIndex = strg.IndexOf(SpacingChar) + 1

                        Dim tempGenoStr As String = UniqueGenotype(OriginalIndexOffsp)
                        If tempGenoStr.Contains(",") Then tempGenoStr = tempGenoStr.Replace(",", " ")

                        ' This moves past up to 2*Max separators to find where the compared part
                        ' ends. For example, with "id 1 2 3" and two fields, the start is 3, tmpi
                        ' ends at 7, and the substring is "1 2". This matches the key built from
                        ' the same fields.
                        If CheckAll = False Then
                            Dim tmpi As Integer = FindCndIndex
                            For i As Integer = 1 To Max * 2
                                tmpi = strg.IndexOf(SpacingChar, tmpi) + 1
                                ' A shorter row is compared to its end.
                                If tmpi = 0 Then tmpi = strg.Length + 1 : Exit For
                            Next
                            tmpi = tmpi - 2
                            If tempGenoStr = strg.Substring(FindCndIndex, tmpi - FindCndIndex + 1) Then
                                Continue For
                            End If
                        Else
                            If tempGenoStr = strg.Substring(FindCndIndex) Then Continue For
                        End If

                        ' The first mismatch stops the comparison. The files are closed before the
                        ' message is reported.
                        MyErrorMessage = "Candidate " & (OriginalIndexOffsp + 1).ToString & " and offspring " & (Index + 1).ToString & " have the same individual ID, " & CndID & ", but have different genotypes!"
                        Exit For
                    End If
                Next

                sr.Close()
                fs.Close()
                ' The reader is already closed at this point, so the jump skips the CloseFiles
                ' label.
                If MyErrorMessage.Length > 0 Then GoTo ExitBecauseOfOneError
            End If
        End If


        ' Reaching here means every check passed, so the caller receives an empty message.
        MyErrorMessage = ""
        nullStatusStrip("")
        Exit Sub

' Jumps come here only while a reader is open, the genotype reader or the offspring reader of the
' candidate comparison. Execution then falls through to report the message.
CloseFiles:
        sr.Close()
        fs.Close()

ExitBecauseOfOneError:
        ' The status strip shows whatever message ended the check.
        nullStatusStrip(MyErrorMessage)
    End Sub

    ''' <summary>
    ''' Returns ErrorFlag 1 or 0 and clears any old error mark first. Comparing CInt with CDbl
    ''' rejects fractions, for example "2.5" gives 2 against 2.5. Text that is not numeric makes
    ''' CInt throw and gets the same message. Message boxes and error marks appear only when
    ''' TextBoxChangeRespond is set, but focus always returns to the box.
    ''' </summary>
    Private Sub CheckNumIndivInput(ByRef ErrorFlag As Integer, ByVal MyTextBox As TextBox, ByVal TextBoxItem As String, ByVal MinimumNum As Integer)
        Dim strMessage As String = ""
        Dim InputNum As Integer
        Dim Tmp1 As String = "The number of "

        ErrorProvider1.SetError(MyTextBox, "")
        If Trim(MyTextBox.Text) = "" Then
            strMessage = Tmp1 & TextBoxItem & " has not been specified!"
        Else
            Try
                InputNum = CInt(Trim(MyTextBox.Text))
                If InputNum <> CDbl(Trim(MyTextBox.Text)) Then
                    strMessage = Tmp1 & TextBoxItem & " must be an integer!"
                ElseIf InputNum < MinimumNum Then
                    strMessage = Tmp1 & TextBoxItem & " must be >= " & MinimumNum.ToString
                End If
            Catch ex As Exception
                strMessage = Tmp1 & TextBoxItem & " must be an integer!"
            End Try
        End If

        If strMessage <> "" Then
            ErrorFlag = 1
            If TextBoxChangeRespond Then
                MyErrorMsgBox(strMessage)
                ErrorProvider1.SetError(MyTextBox, strMessage)
            End If
            MyTextBox.Focus()
        Else
            ErrorFlag = 0
        End If


    End Sub

#End Region

#End Region


#Region " Page: Offspring Genotypes "
    Private Sub OffspringGenotypes_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)
        OffGTypeTextBox.Focus()
    End Sub


    ''' <summary>
    ''' Keeps the load button's size and Y position and moves it to one third of the page width plus
    ''' one button width. For example, a width of 900 and a button 100 wide gives X = 400.
    ''' </summary>
    Private Sub TabPage1_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim ButtonWidth As Integer = OffGTypeRadioButtonLoad.Size.Width
        Dim ButtonHigh As Integer = OffGTypeRadioButtonLoad.Size.Height
        Dim ButtonLocationX As Integer = OffspringGenotypes.Size.Width \ 3 + ButtonWidth
        Dim ButtonLocationY As Integer = OffGTypeRadioButtonLoad.Location.Y
        OffGTypeRadioButtonLoad.SetBounds(ButtonLocationX, ButtonLocationY, ButtonWidth, ButtonHigh)
    End Sub

    ''' <summary>
    ''' Clears PageChecked from n1 to n2 in steps of n3. For example, (3, 7, 2) clears pages 3, 5
    ''' and 7.
    ''' </summary>
    Private Sub SetPageNotChecked(ByVal n1 As Integer, ByVal n2 As Integer, ByVal n3 As Integer)
        Dim i As Integer
        For i = n1 To n2 Step n3
            PageChecked(i) = False
        Next
    End Sub

#End Region

#Region "  Page: Male Candidates Genotypes  "


#Region " Page Controls "
    ''' <summary>
    ''' An invalid count changes nothing except PageChecked(4) when Monoecious is set. A positive
    ''' count enables loading and exclusion input. A count of 0 clears the male and exclusion data,
    ''' marks pages 3 and 7 as checked and page 5 as not checked, and hides the loading controls.
    ''' </summary>
    Private Sub MaleGTypeTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim ErrorFlag As Integer
        CheckNumIndivInput(ErrorFlag, MaleGTypeTextBox, "male candidates", 0)

        If Monoecious.Checked Then PageChecked(4) = False

        Dim CandidateNumber As Integer = 0

        If ErrorFlag = 0 Then
            CandidateNumber = CInt(MaleGTypeTextBox.Text)
            If CandidateNumber > 0 Then
                MaleGTypeRadioButtonLoad.Enabled = True
                MaleGTypeRadioButtonCheck.Enabled = True
                If Not (NumExcPaternityTextBox.Enabled) Then
                    ClearListView(ExcPaternityListView)
                    NumExcPaternityTextBox.Enabled = True
                End If
                SetPageNotChecked(3, 7, 2)
            Else
                If MaleGTypeListView IsNot Nothing Then ClearListView(MaleGTypeListView)
                PageChecked(3) = True
                PageChecked(5) = False
                PageChecked(7) = True
                ClearListView(ExcPaternityListView)
                LoadExcPaternityRadioButton.Enabled = False
                CheckExcPaternityRadioButton.Enabled = False
                ' With TextBoxChangeRespond cleared, CheckNumIndivInput shows no message box or
                ' error mark while the two boxes are emptied. The flag is restored right after.
                TextBoxChangeRespond = False
                NumExcPaternityTextBox.Text = ""
                PaternityTextBox.Text = ""
                TextBoxChangeRespond = True
                NumExcPaternityTextBox.Enabled = False
            End If
            MaleGTypeRadioButtonLoad.Visible = (CandidateNumber > 0)
            MaleGTypeRadioButtonCheck.Visible = (CandidateNumber > 0)
            MaleGTypeRadioButtonCheck.Checked = (CandidateNumber <= 0)
            FatherInCndProb.Visible = (CandidateNumber > 0)
            FatherInCndProbLabel.Visible = (CandidateNumber > 0)
        End If

    End Sub

    ''' <summary>
    ''' After a successful load, the dependent pages are marked unchecked and
    ''' CandidateGenotypeRepair runs. If it reports information, the method stops without saving.
    ''' Otherwise, when OKtoSave is set, the list is saved to MaleGenotype.txt, the file
    ''' CheckGenotypeData reads for male candidates.
    ''' </summary>
    Private Sub MaleGTypeRadioButtonLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim ErrorFlag As Integer
        LoadGenotypeToListView(ErrorFlag, MaleGTypeListView, MaleGTypeTextBox, MaleGTypeLabel, MaleGTypeRadioButtonLoad, MaleGTypeRadioButtonCheck, 0, "Male")
        If ErrorFlag <> 0 Then
            Exit Sub
        Else
            If Monoecious.Checked Then PageChecked(4) = False
            SetPageNotChecked(3, 7, 2)
            Dim ErrorInfo As String = ""
            Dim OKtoSave As Boolean
            CandidateGenotypeRepair(MaleGTypeListView, ErrorInfo, OKtoSave)
            If ErrorInfo.Length > 0 Then
                MsgBox(ErrorInfo, MsgBoxStyle.Information, "Information")
                Exit Sub
            ElseIf OKtoSave Then
                SavingInput(ProjectPath & "\MaleGenotype.txt", MaleGTypeListView, ErrorInfo, "Saving male genotype data!")
                If ErrorInfo <> "" Then
                    Exit Sub
                End If
            End If
        End If
    End Sub


#End Region

#End Region

End Class
