Imports System.ComponentModel

Partial Public Class clsPartB1
    Implements INotifyPropertyChanged
#Region " Methods "

    ''' <summary>
    ''' Runs the below-one check on every cell of the B1 table and returns one Error entry for each
    ''' cell that fails. There are 21 rows in each of seven columns (First to Sixth, then Total), so
    ''' 21 × 7 = 147 checks and at most 147 entries. Each check is independent and none of them
    ''' exits early, so one bad cell never hides another. An empty list means every cell passed.
    ''' </summary>
    Friend Function ExtendedValidate() As List(Of clsValidateInfo)
        ' The list is created before the Try, so the method can return it even when the Catch
        ' runs. In that case it holds only the entries added before the exception.
        Dim lInfos As New List(Of clsValidateInfo)
        ' Every check sits in this one Try. An exception at any cell stops the checks for all the
        ' cells after it.
        Try

            ' The checks go column by column: all 21 rows of First, then Second, and so on, with
            ' Total last. Entries are added in this same order, so callers see them grouped by
            ' column and then by row. Keep this order when adding or moving checks if anything
            ' relies on where an entry sits in the list.
            If B1_1_First < 1 Then
                ' The second argument names the cell as "B1 <row> <column>", which is the property
                ' name with spaces in place of the underscores. It is a literal string, so
                ' renaming a property will not change it. Any new check should follow the same
                ' pattern so that every entry names its cell in the same way.
                lInfos.Add(New clsValidateInfo(Me, ("B1 1 First"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            ' Row 2 uses the same test as row 1: an entry is added only when the value is strictly
            ' less than 1. A value of 1 passes because 1 < 1 is false, while 0 and -4 both fail
            ' and each adds one entry. So the accepted range starts at 1, not at 0.
            If B1_2_First < 1 Then
                ' Each entry is built from four arguments: this instance, the cell key, the
                ' message text and the Error severity. String.Format gets only a format string
                ' with no placeholders, so it returns that text unchanged and puts no value into
                ' the message.
                lInfos.Add(New clsValidateInfo(Me, ("B1 2 First"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_3_First < 1 Then
                ' The message is the same for every cell in the table, so two entries cannot be
                ' told apart by their text. Code that needs to know which cell failed has to read
                ' the key, which is the second argument.
                lInfos.Add(New clsValidateInfo(Me, ("B1 3 First"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_4_First < 1 Then
                ' Each test reads its property once and compares it with the literal 1. The method
                ' only reads properties and never assigns one, so running it changes no cell
                ' value.
                lInfos.Add(New clsValidateInfo(Me, ("B1 4 First"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_5_First < 1 Then
                ' Rows are tested in ascending order inside a column. If rows 4 and 5 of First
                ' both fail, the entry for row 4 goes in before the one for row 5, whatever order
                ' the cells were edited in.
                lInfos.Add(New clsValidateInfo(Me, ("B1 5 First"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_6_First < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 6 First"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_7_First < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 7 First"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_8_First < 1 Then
                ' The number of entries equals the number of failing cells. For example, if rows 8
                ' and 9 of First and row 4 of Fifth are below 1 and everything else passes, the
                ' list holds exactly three entries: row 8 First, row 9 First, then row 4 Fifth.
                lInfos.Add(New clsValidateInfo(Me, ("B1 8 First"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_9_First < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 9 First"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            ' When every cell fails, the list holds 147 entries. A cell's index is then (column
            ' position × 21) + (row − 1), with First at position 0 and Total at 6. Row 10 of First
            ' sits at index 9, and row 10 of Total at 6 × 21 + 9 = 135.
            If B1_10_First < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 10 First"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_11_First < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 11 First"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_12_First < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 12 First"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            ' Each key is written out once in the method, so a single call never adds two entries
            ' for the same cell. A second call builds a new list from the current values, and no
            ' entry from the first call is carried over.
            If B1_13_First < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 13 First"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_14_First < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 14 First"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_15_First < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 15 First"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            ' The key literal must be kept in step with its property by hand. If a copied block
            ' keeps the wrong row number in its key, the entry names a different cell from the one
            ' tested, and the compiler has no way to notice.
            If B1_16_First < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 16 First"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_17_First < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 17 First"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_18_First < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 18 First"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_19_First < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 19 First"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_20_First < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 20 First"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            ' Row 21 is the last row in every column. Adding a row means adding one check to each
            ' of the seven column blocks, which raises the count to 22 × 7 = 154 checks and the
            ' largest possible list to 154 entries.
            If B1_21_First < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 21 First"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            ' This is the Second column: the same 21 rows, the same key pattern and the same
            ' message as the First column.
            If B1_1_Second < 1 Then
                ' Row 1 of Second opens this column's block directly after row 21 of First. When
                ' every cell fails, this entry sits at index 21, the first index after the 21
                ' entries from First.
                lInfos.Add(New clsValidateInfo(Me, ("B1 1 Second"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_2_Second < 1 Then
                ' Every entry in this method is given ValidationResultType.Error. No check here
                ' produces any other severity, so a caller that groups entries by severity finds
                ' all of them under Error.
                lInfos.Add(New clsValidateInfo(Me, ("B1 2 Second"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_3_Second < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 3 Second"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_4_Second < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 4 Second"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_5_Second < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 5 Second"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            ' Every entry gets Me as its first argument, so all entries from one call refer to the
            ' same instance. The key alone does not say which instance an entry came from.
            If B1_6_Second < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 6 Second"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_7_Second < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 7 Second"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_8_Second < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 8 Second"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_9_Second < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 9 Second"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_10_Second < 1 Then
                ' Using the index rule for the all-fail case, Second is column position 1, so row
                ' 10 of Second lands at 1 × 21 + (10 − 1) = 30.
                lInfos.Add(New clsValidateInfo(Me, ("B1 10 Second"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_11_Second < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 11 Second"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_12_Second < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 12 Second"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_13_Second < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 13 Second"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_14_Second < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 14 Second"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_15_Second < 1 Then
                ' A new column block needs 21 checks, one for each row, and it moves the all-fail
                ' index of every later column up by 21. A block placed before Total would start
                ' Total at index 147 instead of 126.
                lInfos.Add(New clsValidateInfo(Me, ("B1 15 Second"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_16_Second < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 16 Second"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_17_Second < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 17 Second"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_18_Second < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 18 Second"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_19_Second < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 19 Second"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_20_Second < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 20 Second"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            ' Row 21 of Second closes this block. In the all-fail case its entry is at index 41,
            ' which is 2 × 21 − 1.
            If B1_21_Second < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 21 Second"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            ' This is the Third column, with the same rows and the same key pattern as the columns
            ' before it.
            If B1_1_Third < 1 Then
                ' Row 1 of Third follows row 21 of Second. With every cell failing it lands at
                ' index 2 × 21 = 42.
                lInfos.Add(New clsValidateInfo(Me, ("B1 1 Third"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_2_Third < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 2 Third"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_3_Third < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 3 Third"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_4_Third < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 4 Third"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_5_Third < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 5 Third"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_6_Third < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 6 Third"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_7_Third < 1 Then
                ' The all-fail positions hold only when every earlier cell also failed. If row 7
                ' of Third is the only failing cell in the whole table, the list holds one entry,
                ' and that entry is at index 0.
                lInfos.Add(New clsValidateInfo(Me, ("B1 7 Third"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_8_Third < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 8 Third"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_9_Third < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 9 Third"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_10_Third < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 10 Third"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_11_Third < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 11 Third"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_12_Third < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 12 Third"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_13_Third < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 13 Third"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            ' A cell that passes leaves nothing in the list. For example, a value of exactly 1 in
            ' row 14 of Third adds no entry, and the list keeps no record that this cell was
            ' tested.
            If B1_14_Third < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 14 Third"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_15_Third < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 15 Third"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_16_Third < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 16 Third"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_17_Third < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 17 Third"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_18_Third < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 18 Third"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_19_Third < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 19 Third"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_20_Third < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 20 Third"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_21_Third < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 21 Third"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            ' This is the Fourth column, with the same rows and the same key pattern as the
            ' columns before it.
            If B1_1_Fourth < 1 Then
                ' Row 1 of Fourth starts the fourth block. In the all-fail case it sits at index 3
                ' × 21 = 63.
                lInfos.Add(New clsValidateInfo(Me, ("B1 1 Fourth"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_2_Fourth < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 2 Fourth"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_3_Fourth < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 3 Fourth"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_4_Fourth < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 4 Fourth"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_5_Fourth < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 5 Fourth"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_6_Fourth < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 6 Fourth"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_7_Fourth < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 7 Fourth"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            ' Say the property read for row 8 of Fourth threw. The caller would get the failing
            ' cells of First to Third plus any failures among rows 1 to 7 of Fourth. Nothing from
            ' row 8 of Fourth onward would be listed, Total included.
            If B1_8_Fourth < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 8 Fourth"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_9_Fourth < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 9 Fourth"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_10_Fourth < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 10 Fourth"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_11_Fourth < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 11 Fourth"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_12_Fourth < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 12 Fourth"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_13_Fourth < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 13 Fourth"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            ' The parentheses around the key only group the literal, so the argument is the plain
            ' string "B1 14 Fourth".
            If B1_14_Fourth < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 14 Fourth"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_15_Fourth < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 15 Fourth"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_16_Fourth < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 16 Fourth"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_17_Fourth < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 17 Fourth"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_18_Fourth < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 18 Fourth"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_19_Fourth < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 19 Fourth"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_20_Fourth < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 20 Fourth"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_21_Fourth < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 21 Fourth"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            ' This is the Fifth column, with the same rows and the same key pattern as the columns
            ' before it.
            If B1_1_Fifth < 1 Then
                ' Row 1 of Fifth starts the fifth block. When every cell fails it is at index 4 ×
                ' 21 = 84.
                lInfos.Add(New clsValidateInfo(Me, ("B1 1 Fifth"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_2_Fifth < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 2 Fifth"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_3_Fifth < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 3 Fifth"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_4_Fifth < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 4 Fifth"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_5_Fifth < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 5 Fifth"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_6_Fifth < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 6 Fifth"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_7_Fifth < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 7 Fifth"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            ' By the time this test runs, the method has made 4 × 21 + 7 = 91 checks (First to
            ' Fourth, then rows 1 to 7 of Fifth). So the list can hold at most 91 entries just
            ' before row 8 of Fifth is tested.
            If B1_8_Fifth < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 8 Fifth"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_9_Fifth < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 9 Fifth"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_10_Fifth < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 10 Fifth"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_11_Fifth < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 11 Fifth"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_12_Fifth < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 12 Fifth"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_13_Fifth < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 13 Fifth"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_14_Fifth < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 14 Fifth"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            ' Each test has its own literal 1, and no shared constant links the 147 tests.
            ' Changing the threshold for one cell touches only its own If line, while a change for
            ' the whole table has to touch every one of them.
            If B1_15_Fifth < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 15 Fifth"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_16_Fifth < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 16 Fifth"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_17_Fifth < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 17 Fifth"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_18_Fifth < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 18 Fifth"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_19_Fifth < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 19 Fifth"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_20_Fifth < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 20 Fifth"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_21_Fifth < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 21 Fifth"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            ' This is the Sixth column, the last of the period columns before the totals.
            If B1_1_Sixth < 1 Then
                ' Row 1 of Sixth starts the last period block. In the all-fail case it is at index
                ' 5 × 21 = 105.
                lInfos.Add(New clsValidateInfo(Me, ("B1 1 Sixth"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_2_Sixth < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 2 Sixth"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_3_Sixth < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 3 Sixth"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_4_Sixth < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 4 Sixth"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_5_Sixth < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 5 Sixth"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_6_Sixth < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 6 Sixth"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            ' With every cell from First to Sixth failing and every Total passing, the list holds
            ' 6 × 21 = 126 entries and none of them has a Total key.
            If B1_7_Sixth < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 7 Sixth"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_8_Sixth < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 8 Sixth"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_9_Sixth < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 9 Sixth"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_10_Sixth < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 10 Sixth"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_11_Sixth < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 11 Sixth"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_12_Sixth < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 12 Sixth"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_13_Sixth < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 13 Sixth"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_14_Sixth < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 14 Sixth"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_15_Sixth < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 15 Sixth"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            ' The message text is repeated in all 147 String.Format calls. Changing it means
            ' editing every call, and any call left as it was will still show the old text next to
            ' the new.
            If B1_16_Sixth < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 16 Sixth"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_17_Sixth < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 17 Sixth"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_18_Sixth < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 18 Sixth"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_19_Sixth < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 19 Sixth"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_20_Sixth < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 20 Sixth"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            ' Row 21 of Sixth closes the period columns. In the all-fail case its entry is at
            ' index 6 × 21 − 1 = 125, just before the Total entries.
            If B1_21_Sixth < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 21 Sixth"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            ' The Total cells are checked against the same threshold as each period cell. Nothing
            ' here compares a total with the sum of its row, so a total that passes here does not
            ' show that the row adds up.
            If B1_1_Total < 1 Then
                ' Row 1 of Total starts the final block. When every cell fails it is at index 6 ×
                ' 21 = 126.
                lInfos.Add(New clsValidateInfo(Me, ("B1 1 Total"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_2_Total < 1 Then
                ' Each Total is tested only on its own value. A Total of 0 in row 2 adds an entry
                ' even when all six period cells in that row are 1 or more.
                lInfos.Add(New clsValidateInfo(Me, ("B1 2 Total"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_3_Total < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 3 Total"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_4_Total < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 4 Total"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_5_Total < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 5 Total"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_6_Total < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 6 Total"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_7_Total < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 7 Total"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            ' Row 8 of Total runs only after 6 × 21 + 7 = 133 earlier checks. If any of those
            ' throws, this test never runs, and this cell is not reported even when it is below 1.
            If B1_8_Total < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 8 Total"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_9_Total < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 9 Total"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_10_Total < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 10 Total"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_11_Total < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 11 Total"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_12_Total < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 12 Total"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_13_Total < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 13 Total"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            ' Total keys follow the same "B1 <row> <column>" form, with Total as the column word.
            ' Splitting any key from this method on spaces gives three parts, for example "B1",
            ' "14" and "Total".
            If B1_14_Total < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 14 Total"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_15_Total < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 15 Total"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_16_Total < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 16 Total"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_17_Total < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 17 Total"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_18_Total < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 18 Total"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            If B1_19_Total < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 19 Total"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            ' Row 20 of Total is the second-to-last check. In the all-fail case its entry is at
            ' index 145.
            If B1_20_Total < 1 Then
                lInfos.Add(New clsValidateInfo(Me, ("B1 20 Total"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If
            ' This is the final check in the method. After it, control leaves the Try and goes
            ' straight to the Return.
            If B1_21_Total < 1 Then
                ' When row 21 of Total fails, its entry is always the last one in the list,
                ' because no check follows it. In the all-fail case it sits at index 146, which is
                ' 147 − 1.
                lInfos.Add(New clsValidateInfo(Me, ("B1 21 Total"), String.Format("Value cannot be negative."), ValidationResultType.Error))
            End If

        Catch ex As Exception
            ' A failure is not rethrown. The user sees a blocking dialog that has the method name
            ' in front of the exception text, and the caller still gets a list back. Because of
            ' this, the caller cannot tell a partial result from a complete one. The dialog uses
            ' the Information icon and only an OK button.
            MessageBox.Show("ExtendedValidate " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

        ' The list is never Nothing: the caller gets either every failing cell or, after an
        ' exception, the entries found up to that point.
        Return lInfos
    End Function

#End Region


End Class
