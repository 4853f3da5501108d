Option Strict Off
Option Explicit On

Namespace EnDSTableAdapters
    
    Partial Public Class EnergitaxaTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Writes one settings row by filling the 83 parameters of InsertCommand (indexes 0 to 82)
        ''' and running the command once. Index 83, Postindex, is set to null so that the database
        ''' gives the new row its key. Each parameter is matched to the SQL by its position, not
        ''' by its name. The argument order, the indexes below and the placeholders in the command
        ''' text must therefore change together. Adding a column in the middle shifts every later
        ''' index by one. Errors from opening the connection or running the command reach the caller
        ''' unchanged, because there is no Catch. The attributes make this the default Insert method
        ''' for design-time data binding and make the debugger step over it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
                    ByVal EavgiftBerOptDB As Boolean,  _
                    ByVal EavgiftEgetOptDB As Boolean,  _
                    ByVal EavgiftEne21OptDB As Boolean,  _
                    ByVal EavgiftEne22OptDB As Boolean,  _
                    ByVal EffektAvgiftSDB As Global.System.Nullable(Of Double),  _
                    ByVal EffektKostSDB As Global.System.Nullable(Of Double),  _
                    ByVal FastAvgiftSDB As Global.System.Nullable(Of Double),  _
                    ByVal FastAvgiftGasSDB As Global.System.Nullable(Of Double),  _
                    ByVal FastAvgiftElSDB As Global.System.Nullable(Of Double),  _
                    ByVal EavgiftEgetSDB As Global.System.Nullable(Of Double),  _
                    ByVal OljekostSDB As Global.System.Nullable(Of Double),  _
                    ByVal EnergiavgiftM1SDB As Global.System.Nullable(Of Double),  _
                    ByVal EnergiavgiftM2SDB As Global.System.Nullable(Of Double),  _
                    ByVal EnergiavgiftM3SDB As Global.System.Nullable(Of Double),  _
                    ByVal EnergiavgiftM4SDB As Global.System.Nullable(Of Double),  _
                    ByVal EnergiavgiftM5SDB As Global.System.Nullable(Of Double),  _
                    ByVal EnergiavgiftM6SDB As Global.System.Nullable(Of Double),  _
                    ByVal EnergiavgiftM7SDB As Global.System.Nullable(Of Double),  _
                    ByVal EnergiavgiftM8SDB As Global.System.Nullable(Of Double),  _
                    ByVal EnergiavgiftM9SDB As Global.System.Nullable(Of Double),  _
                    ByVal EnergiavgiftM10SDB As Global.System.Nullable(Of Double),  _
                    ByVal EnergiavgiftM11SDB As Global.System.Nullable(Of Double),  _
                    ByVal EnergiavgiftM12SDB As Global.System.Nullable(Of Double),  _
                    ByVal FlodesavgiftM1SDB As Global.System.Nullable(Of Double),  _
                    ByVal FlodesavgiftM2SDB As Global.System.Nullable(Of Double),  _
                    ByVal FlodesavgiftM3SDB As Global.System.Nullable(Of Double),  _
                    ByVal FlodesavgiftM4SDB As Global.System.Nullable(Of Double),  _
                    ByVal FlodesavgiftM5SDB As Global.System.Nullable(Of Double),  _
                    ByVal FlodesavgiftM6SDB As Global.System.Nullable(Of Double),  _
                    ByVal FlodesavgiftM7SDB As Global.System.Nullable(Of Double),  _
                    ByVal FlodesavgiftM8SDB As Global.System.Nullable(Of Double),  _
                    ByVal FlodesavgiftM9SDB As Global.System.Nullable(Of Double),  _
                    ByVal FlodesavgiftM10SDB As Global.System.Nullable(Of Double),  _
                    ByVal FlodesavgiftM11SDB As Global.System.Nullable(Of Double),  _
                    ByVal FlodesavgiftM12SDB As Global.System.Nullable(Of Double),  _
                    ByVal ElLogTidM1SDB As Global.System.Nullable(Of Double),  _
                    ByVal ElLogTidM2SDB As Global.System.Nullable(Of Double),  _
                    ByVal ElLogTidM3SDB As Global.System.Nullable(Of Double),  _
                    ByVal ElLogTidM4SDB As Global.System.Nullable(Of Double),  _
                    ByVal ElLogTidM5SDB As Global.System.Nullable(Of Double),  _
                    ByVal ElLogTidM6SDB As Global.System.Nullable(Of Double),  _
                    ByVal ElLogTidM7SDB As Global.System.Nullable(Of Double),  _
                    ByVal ElLogTidM8SDB As Global.System.Nullable(Of Double),  _
                    ByVal ElLogTidM9SDB As Global.System.Nullable(Of Double),  _
                    ByVal ElLogTidM10SDB As Global.System.Nullable(Of Double),  _
                    ByVal ElLogTidM11SDB As Global.System.Nullable(Of Double),  _
                    ByVal ElLogTidM12SDB As Global.System.Nullable(Of Double),  _
                    ByVal ElLogAvgiftM1SDB As Global.System.Nullable(Of Double),  _
                    ByVal ElLogAvgiftM2SDB As Global.System.Nullable(Of Double),  _
                    ByVal ElLogAvgiftM3SDB As Global.System.Nullable(Of Double),  _
                    ByVal ElLogAvgiftM4SDB As Global.System.Nullable(Of Double),  _
                    ByVal ElLogAvgiftM5SDB As Global.System.Nullable(Of Double),  _
                    ByVal ElLogAvgiftM6SDB As Global.System.Nullable(Of Double),  _
                    ByVal ElLogAvgiftM7SDB As Global.System.Nullable(Of Double),  _
                    ByVal ElLogAvgiftM8SDB As Global.System.Nullable(Of Double),  _
                    ByVal ElLogAvgiftM9SDB As Global.System.Nullable(Of Double),  _
                    ByVal ElLogAvgiftM10SDB As Global.System.Nullable(Of Double),  _
                    ByVal ElLogAvgiftM11SDB As Global.System.Nullable(Of Double),  _
                    ByVal ElLogAvgiftM12SDB As Global.System.Nullable(Of Double),  _
                    ByVal ElHogAvgiftM1SDB As Global.System.Nullable(Of Double),  _
                    ByVal ElHogAvgiftM2SDB As Global.System.Nullable(Of Double),  _
                    ByVal ElHogAvgiftM3SDB As Global.System.Nullable(Of Double),  _
                    ByVal ElHogAvgiftM4SDB As Global.System.Nullable(Of Double),  _
                    ByVal ElHogAvgiftM5SDB As Global.System.Nullable(Of Double),  _
                    ByVal ElHogAvgiftM6SDB As Global.System.Nullable(Of Double),  _
                    ByVal ElHogAvgiftM7SDB As Global.System.Nullable(Of Double),  _
                    ByVal ElHogAvgiftM8SDB As Global.System.Nullable(Of Double),  _
                    ByVal ElHogAvgiftM9SDB As Global.System.Nullable(Of Double),  _
                    ByVal ElHogAvgiftM10SDB As Global.System.Nullable(Of Double),  _
                    ByVal ElHogAvgiftM11SDB As Global.System.Nullable(Of Double),  _
                    ByVal ElHogAvgiftM12SDB As Global.System.Nullable(Of Double),  _
                    ByVal EffektavgiftFJVM1SDB As Global.System.Nullable(Of Double),  _
                    ByVal EffektavgiftFJVM2SDB As Global.System.Nullable(Of Double),  _
                    ByVal EffektavgiftFJVM3SDB As Global.System.Nullable(Of Double),  _
                    ByVal EffektavgiftFJVM4SDB As Global.System.Nullable(Of Double),  _
                    ByVal EffektavgiftFJVM5SDB As Global.System.Nullable(Of Double),  _
                    ByVal EffektavgiftFJVM6SDB As Global.System.Nullable(Of Double),  _
                    ByVal EffektavgiftFJVM7SDB As Global.System.Nullable(Of Double),  _
                    ByVal EffektavgiftFJVM8SDB As Global.System.Nullable(Of Double),  _
                    ByVal EffektavgiftFJVM9SDB As Global.System.Nullable(Of Double),  _
                    ByVal EffektavgiftFJVM10SDB As Global.System.Nullable(Of Double),  _
                    ByVal EffektavgiftFJVM11SDB As Global.System.Nullable(Of Double),  _
                    ByVal EffektavgiftFJVM12SDB As Global.System.Nullable(Of Double)) As Integer
            ' The four option flags are plain Booleans, so they are always written and this method
            ' never stores NULL in those columns. A caller without a value has to choose True or
            ' False.
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(EavgiftBerOptDB,Boolean)
            ' Indexes 1 to 3 follow the flag order of the argument list: EavgiftEgetOptDB at 1,
            ' EavgiftEne21OptDB at 2 and EavgiftEne22OptDB at 3. All four flags share the type
            ' Boolean. A call site that swaps two of them still compiles, and each flag is then
            ' stored in the other column.
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(EavgiftEgetOptDB,Boolean)
            ' CType converting a Boolean to Boolean changes nothing. Value is typed Object, so the
            ' flag is boxed when it is stored.
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(EavgiftEne21OptDB,Boolean)
            ' Each flag comes from its own argument only. No combination of flags is checked, and
            ' none is rejected before the insert.
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(EavgiftEne22OptDB,Boolean)
            ' Every nullable value from here on follows the same rule. A value is written as a
            ' Double, and Nothing (HasValue False) becomes DBNull.Value, which ADO.NET sends as
            ' SQL NULL. Zero is a value, not an absence, so it is stored as 0 rather than NULL.
            ' Code that reads the row back must treat NULL and 0 differently if it needs to tell
            ' an unset fee from a fee of zero.
            If (EffektAvgiftSDB.HasValue = true) Then
                ' The branch reads .Value only after HasValue is True. A Nothing argument
                ' therefore never reaches .Value and never raises the InvalidOperationException
                ' that Nullable throws for an empty value. The CType to Double is a no-op, because
                ' .Value is already a Double.
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(EffektAvgiftSDB.Value,Double)
            Else
                ' DBNull.Value, not Nothing, is what ADO.NET treats as a database NULL for a
                ' parameter value.
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            ' Comparing HasValue with True is the same test as HasValue alone. A value of 0.0 or a
            ' negative number takes the first branch like any other value.
            If (EffektKostSDB.HasValue = true) Then
                ' For example, EffektKostSDB = 12.5 stores 12.5 at index 5. EffektKostSDB =
                ' Nothing takes the Else branch and stores DBNull at the same index.
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(EffektKostSDB.Value,Double)
            Else
                ' Both branches write the same index. If the command object is reused, each call
                ' overwrites what index 5 held from an earlier insert, so an old value cannot
                ' carry over into this row.
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            ' Indexes 6, 7 and 8 hold the three Fast fees in argument order: FastAvgiftSDB, then
            ' FastAvgiftGasSDB, then FastAvgiftElSDB.
            If (FastAvgiftSDB.HasValue = true) Then
                ' No rounding or scale is applied here, and the Double is passed on as given. Any
                ' loss of digits depends on the type declared for the parameter in InsertCommand,
                ' which this method does not set.
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(FastAvgiftSDB.Value,Double)
            Else
                ' If the target column rejects NULL, the error only shows up at ExecuteNonQuery
                ' further down, after the connection is open. The Finally block still closes a
                ' connection that this call opened.
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (FastAvgiftGasSDB.HasValue = true) Then
                ' NaN and the infinities are Double values with HasValue True. They are passed on
                ' as values and are not turned into NULL, and this method does not decide how the
                ' database handles them.
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(FastAvgiftGasSDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (FastAvgiftElSDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(FastAvgiftElSDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            ' EavgiftEgetSDB at index 9 is a Double amount, separate from the Boolean
            ' EavgiftEgetOptDB at index 1. The two are filled from different arguments and are
            ' never compared.
            If (EavgiftEgetSDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(EavgiftEgetSDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (OljekostSDB.HasValue = true) Then
                ' Index 10 closes the seven single-value fees that start at index 4. The monthly
                ' blocks follow.
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(OljekostSDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            ' Monthly values are stored as six blocks of twelve, with month 1 first in each block.
            ' For month m of a block that starts at index s, the index is s + m - 1. Energiavgift
            ' starts at 11, so EnergiavgiftM12 is at 11 + 11 = 22.
            If (EnergiavgiftM1SDB.HasValue = true) Then
                ' Energiavgift month 1 is at 11 + 1 - 1 = 11, directly after OljekostSDB at 10.
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(EnergiavgiftM1SDB.Value,Double)
            Else
                ' Months are independent. A Nothing for one month leaves its neighbours alone, so
                ' a row can hold values for some months and NULL for others.
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (EnergiavgiftM2SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(EnergiavgiftM2SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (EnergiavgiftM3SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(EnergiavgiftM3SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            ' Month 4 is at 11 + 3 = 14.
            If (EnergiavgiftM4SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(EnergiavgiftM4SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            ' Month 5 is at 11 + 4 = 15. The month number appears in the argument name but the
            ' index does not, so each pair has to be checked against the formula.
            If (EnergiavgiftM5SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(EnergiavgiftM5SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (EnergiavgiftM6SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(EnergiavgiftM6SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (EnergiavgiftM7SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(EnergiavgiftM7SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (EnergiavgiftM8SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(EnergiavgiftM8SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (EnergiavgiftM9SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(EnergiavgiftM9SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            ' Month 10 is at 11 + 9 = 20. Two-digit months follow the same rule as the others.
            If (EnergiavgiftM10SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(EnergiavgiftM10SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (EnergiavgiftM11SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(EnergiavgiftM11SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            ' Month 12 at 22 ends the Energiavgift block. The next block starts at 22 + 1 = 23.
            If (EnergiavgiftM12SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(EnergiavgiftM12SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            ' Flodesavgift months take indexes 23 to 34; for example, month 6 is at 23 + 5 = 28.
            If (FlodesavgiftM1SDB.HasValue = true) Then
                ' Each block starts twelve indexes after the one before it: 11, 23, 35, 47, 59 and
                ' 71. Checking that the first month of each block sits on one of these numbers is
                ' a quick test after any edit.
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(FlodesavgiftM1SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (FlodesavgiftM2SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(FlodesavgiftM2SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (FlodesavgiftM3SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(FlodesavgiftM3SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (FlodesavgiftM4SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(FlodesavgiftM4SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (FlodesavgiftM5SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(FlodesavgiftM5SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (FlodesavgiftM6SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(FlodesavgiftM6SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            ' Month 7 is at 23 + 6 = 29.
            If (FlodesavgiftM7SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(FlodesavgiftM7SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (FlodesavgiftM8SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(FlodesavgiftM8SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (FlodesavgiftM9SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(FlodesavgiftM9SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            ' Month 10 is at 23 + 9 = 32.
            If (FlodesavgiftM10SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(FlodesavgiftM10SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (FlodesavgiftM11SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(FlodesavgiftM11SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (FlodesavgiftM12SDB.HasValue = true) Then
                ' Month 12 at 34 closes Flodesavgift, and ElLogTid starts at 34 + 1 = 35.
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(FlodesavgiftM12SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            ' ElLogTid months take indexes 35 to 46. The values are stored exactly as passed, and
            ' no range or sum check is made here.
            If (ElLogTidM1SDB.HasValue = true) Then
                ' Parameters are filled series by series, not month by month. Month 1 of ElLogTid
                ' (35) and month 1 of ElLogAvgift (47) are therefore twelve indexes apart.
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(ElLogTidM1SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (ElLogTidM2SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(ElLogTidM2SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (ElLogTidM3SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(ElLogTidM3SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (ElLogTidM4SDB.HasValue = true) Then
                ' Month 4 is at 35 + 3 = 38.
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(ElLogTidM4SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (ElLogTidM5SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(ElLogTidM5SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            ' Month 6 is at 35 + 5 = 40.
            If (ElLogTidM6SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(ElLogTidM6SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (ElLogTidM7SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(ElLogTidM7SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (ElLogTidM8SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(ElLogTidM8SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (ElLogTidM9SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(ElLogTidM9SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (ElLogTidM10SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(ElLogTidM10SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (ElLogTidM11SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(ElLogTidM11SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (ElLogTidM12SDB.HasValue = true) Then
                ' Month 12 is at 35 + 11 = 46, the last ElLogTid index.
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(ElLogTidM12SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            ' ElLogAvgift months take indexes 47 to 58; for example, month 12 is at 47 + 11 = 58.
            If (ElLogAvgiftM1SDB.HasValue = true) Then
                ' ElLogAvgift month 1 is at 47. Both neighbouring blocks take Nullable(Of Double),
                ' so an argument placed in the wrong block still compiles. Only these indexes and
                ' the argument order keep the mapping right.
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(ElLogAvgiftM1SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (ElLogAvgiftM2SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(ElLogAvgiftM2SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (ElLogAvgiftM3SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(ElLogAvgiftM3SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (ElLogAvgiftM4SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(ElLogAvgiftM4SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (ElLogAvgiftM5SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(ElLogAvgiftM5SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (ElLogAvgiftM6SDB.HasValue = true) Then
                ' Month 6 is at 47 + 5 = 52.
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(ElLogAvgiftM6SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (ElLogAvgiftM7SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(ElLogAvgiftM7SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (ElLogAvgiftM8SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(ElLogAvgiftM8SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (ElLogAvgiftM9SDB.HasValue = true) Then
                ' Month 9 is at 47 + 8 = 55.
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(ElLogAvgiftM9SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (ElLogAvgiftM10SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(ElLogAvgiftM10SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (ElLogAvgiftM11SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(ElLogAvgiftM11SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (ElLogAvgiftM12SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(ElLogAvgiftM12SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            ' ElHogAvgift months take indexes 59 to 70; for example, month 5 is at 59 + 4 = 63.
            If (ElHogAvgiftM1SDB.HasValue = true) Then
                ' ElHogAvgift month 1 is at 59, which is 47 + 12.
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(ElHogAvgiftM1SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (ElHogAvgiftM2SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(ElHogAvgiftM2SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (ElHogAvgiftM3SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(ElHogAvgiftM3SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (ElHogAvgiftM4SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(ElHogAvgiftM4SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (ElHogAvgiftM5SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(ElHogAvgiftM5SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (ElHogAvgiftM6SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(ElHogAvgiftM6SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            ' Month 7 is at 59 + 6 = 65.
            If (ElHogAvgiftM7SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(ElHogAvgiftM7SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (ElHogAvgiftM8SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(ElHogAvgiftM8SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (ElHogAvgiftM9SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(ElHogAvgiftM9SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            ' Month 10 is at 59 + 9 = 68.
            If (ElHogAvgiftM10SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(ElHogAvgiftM10SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (ElHogAvgiftM11SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(ElHogAvgiftM11SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (ElHogAvgiftM12SDB.HasValue = true) Then
                ' Month 12 is at 59 + 11 = 70, the last index before EffektavgiftFJV.
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(ElHogAvgiftM12SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            ' EffektavgiftFJV months take the last indexes, 71 to 82. If InsertCommand has fewer
            ' than 83 parameters, an assignment here throws before the command runs, so no row is
            ' written.
            If (EffektavgiftFJVM1SDB.HasValue = true) Then
                ' EffektavgiftFJV month 1 is at 71, which is 59 + 12.
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(EffektavgiftFJVM1SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (EffektavgiftFJVM2SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(EffektavgiftFJVM2SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (EffektavgiftFJVM3SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(73).Value = CType(EffektavgiftFJVM3SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (EffektavgiftFJVM4SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(74).Value = CType(EffektavgiftFJVM4SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (EffektavgiftFJVM5SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(75).Value = CType(EffektavgiftFJVM5SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (EffektavgiftFJVM6SDB.HasValue = true) Then
                ' Month 6 is at 71 + 5 = 76.
                Me.Adapter.InsertCommand.Parameters(76).Value = CType(EffektavgiftFJVM6SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (EffektavgiftFJVM7SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(77).Value = CType(EffektavgiftFJVM7SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (EffektavgiftFJVM8SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(78).Value = CType(EffektavgiftFJVM8SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (EffektavgiftFJVM9SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(79).Value = CType(EffektavgiftFJVM9SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            ' Month 10 is at 71 + 9 = 80.
            If (EffektavgiftFJVM10SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(80).Value = CType(EffektavgiftFJVM10SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (EffektavgiftFJVM11SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(81).Value = CType(EffektavgiftFJVM11SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (EffektavgiftFJVM12SDB.HasValue = true) Then
                ' Month 12 is at 71 + 11 = 82, the highest index fed by an argument. The count
                ' matches the signature: 4 flags, 7 single fees and 6 × 12 = 72 monthly values
                ' make 4 + 7 + 72 = 83 arguments.
                Me.Adapter.InsertCommand.Parameters(82).Value = CType(EffektavgiftFJVM12SDB.Value,Double)
            Else
                ' Index 82 is written on the Nothing path as well. By the time Postindex is set,
                ' every index from 0 to 82 holds a value from this call.
                Me.Adapter.InsertCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            ' No argument feeds Postindex, so a caller cannot pass a key through this overload.
            ' The command needs at least 84 parameters; with fewer, this line throws before the
            ' connection is touched.
            Me.Adapter.InsertCommand.Parameters(83).Value = Global.System.DBNull.Value
            ' The state is read before any Open so the Finally block can restore it. A connection
            ' the caller opened stays open, and a connection this method opened is closed again.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            ' ConnectionState is a flags enumeration, so Open is tested with a bitwise And rather
            ' than equality. A state that combines Open with another flag still counts as open and
            ' is not opened a second time.
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                ' Opening here lets a caller run a single insert without managing the connection
                ' itself.
                Me.Adapter.InsertCommand.Connection.Open
            End If
            ' The Try starts after Open. If Open throws, the Finally block does not run and does
            ' not try to close a connection that never opened, and the exception reaches the
            ' caller with the parameter values already set.
            Try 
                ' ExecuteNonQuery returns the number of rows the database reports as affected, and
                ' that count is passed straight back to the caller.
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                ' A Return inside Try still runs the Finally block before control reaches the
                ' caller. A connection this call opened is therefore closed before the count is
                ' returned.
                Return returnValue
            Finally
                ' This runs whether the insert succeeded or threw, so a connection opened by this
                ' call is not left open after a failure. Only a connection that was Closed before
                ' the call is closed here. A connection that was already open is left open for the
                ' caller.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    ' After this Close, the connection is back in the Closed state it had on
                    ' entry. Repeated calls that start from a closed connection each open and
                    ' close it once.
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
