''' <summary>
''' Holds the reward settings for twelve roulette slots as public module fields, and `LoadRoulette`
''' fills them from the item-shop database. Each slot has the same field group: a label, a chance
''' value, four text fields, two optional code strings and four integer values. Any code in the
''' program can read or change these fields directly. The fields keep their defaults until
''' `LoadRoulette` runs, so code that reads them before it has run sees those defaults. Calling
''' `LoadRoulette` again rewrites only the slots whose ID appears in the query result.
''' </summary>
Module DailySpinVar

#Region "item 1"

    ''' <summary>
    ''' Declared without an `As` clause, so slot1 and slot1chance are `Object` fields. Before
    ''' loading, slot1 holds the string "1". After a row with ID 1 is read, it holds the form "[1] "
    ''' followed by that row's SLOT value, so the label's format changes once data is loaded.
    ''' </summary>
    Public slot1 = "1"
    ''' <summary>
    ''' Default chance values are 10 for slots 1 through 11 and 1 for slot 12, so before loading the
    ''' twelve defaults add up to 111. Being `Object`, this field keeps whatever type the reader
    ''' returns for the CHANCE column.
    ''' </summary>
    Public slot1chance = 10

    ''' <summary>
    ''' The four text fields start as `Nothing` and stay that way until a matching row is read.
    ''' Their columns are ItemReward, RewardDecscription, RewardCategory and RewardImage, and none
    ''' of them is checked for DBNull.
    ''' </summary>
    Public ItemProduct1 As String
    Public ItemDecscription1 As String
    Public ItemCategory1 As String
    Public ItemImage1 As String

    ''' <summary>
    ''' The first digit after EcodeText is the column (1 for RewardEcode1, 2 for RewardEcode2) and
    ''' the rest is the slot number. So EcodeText11 is column 1 of slot 1, and EcodeText21 is column
    ''' 2 of slot 1.
    ''' </summary>
    Public EcodeText11 As String
    Public EcodeText21 As String

    ''' <summary>
    ''' The integer fields default to 0 until loaded and take the SpeedupTimer, PointBoost,
    ''' TimeDuration and RewardPoints columns in that order.
    ''' </summary>
    Public SpeedupTimer1 As Integer
    Public PointBoost1 As Integer
    Public TimeDuration1 As Integer
    Public ItemPoints1 As Integer

#End Region


#Region "item 2"

    ''' <summary>
    ''' Slots 2 through 11 repeat slot 1's layout and default chance of 10; only the number suffix
    ''' changes.
    ''' </summary>
    Public slot2 = "2"
    Public slot2chance = 10

    Public ItemProduct2 As String
    Public ItemDecscription2 As String
    Public ItemCategory2 As String
    Public ItemImage2 As String

    Public EcodeText12 As String
    Public EcodeText22 As String

    Public SpeedupTimer2 As Integer
    Public PointBoost2 As Integer
    Public TimeDuration2 As Integer
    Public ItemPoints2 As Integer

#End Region

#Region "item 3"

    Public slot3 = "3"
    Public slot3chance = 10

    Public ItemProduct3 As String
    Public ItemDecscription3 As String
    Public ItemCategory3 As String
    Public ItemImage3 As String

    Public EcodeText13 As String
    Public EcodeText23 As String

    Public SpeedupTimer3 As Integer
    Public PointBoost3 As Integer
    Public TimeDuration3 As Integer
    Public ItemPoints3 As Integer

#End Region

#Region "item 4"

    Public slot4 = "4"
    Public slot4chance = 10

    Public ItemProduct4 As String
    Public ItemDecscription4 As String
    Public ItemCategory4 As String
    Public ItemImage4 As String

    Public EcodeText14 As String
    Public EcodeText24 As String

    Public SpeedupTimer4 As Integer
    Public PointBoost4 As Integer
    Public TimeDuration4 As Integer
    Public ItemPoints4 As Integer

#End Region

#Region "item 5"

    Public slot5 = "5"
    Public slot5chance = 10

    Public ItemProduct5 As String
    Public ItemDecscription5 As String
    Public ItemCategory5 As String
    Public ItemImage5 As String

    Public EcodeText15 As String
    Public EcodeText25 As String

    Public SpeedupTimer5 As Integer
    Public PointBoost5 As Integer
    Public TimeDuration5 As Integer
    Public ItemPoints5 As Integer

#End Region

#Region "item 6"

    Public slot6 = "6"
    Public slot6chance = 10

    Public ItemProduct6 As String
    Public ItemDecscription6 As String
    Public ItemCategory6 As String
    Public ItemImage6 As String

    Public EcodeText16 As String
    Public EcodeText26 As String

    Public SpeedupTimer6 As Integer
    Public PointBoost6 As Integer
    Public TimeDuration6 As Integer
    Public ItemPoints6 As Integer

#End Region

#Region "item 7"

    Public slot7 = "7"
    Public slot7chance = 10

    Public ItemProduct7 As String
    Public ItemDecscription7 As String
    Public ItemCategory7 As String
    Public ItemImage7 As String

    Public EcodeText17 As String
    Public EcodeText27 As String

    Public SpeedupTimer7 As Integer
    Public PointBoost7 As Integer
    Public TimeDuration7 As Integer
    Public ItemPoints7 As Integer

#End Region

#Region "item 8"

    Public slot8 = "8"
    Public slot8chance = 10

    Public ItemProduct8 As String
    Public ItemDecscription8 As String
    Public ItemCategory8 As String
    Public ItemImage8 As String

    Public EcodeText18 As String
    Public EcodeText28 As String

    Public SpeedupTimer8 As Integer
    Public PointBoost8 As Integer
    Public TimeDuration8 As Integer
    Public ItemPoints8 As Integer

#End Region

#Region "item 9"

    Public slot9 = "9"
    Public slot9chance = 10

    Public ItemProduct9 As String
    Public ItemDecscription9 As String
    Public ItemCategory9 As String
    Public ItemImage9 As String

    Public EcodeText19 As String
    Public EcodeText29 As String

    Public SpeedupTimer9 As Integer
    Public PointBoost9 As Integer
    Public TimeDuration9 As Integer
    Public ItemPoints9 As Integer

#End Region

#Region "item 10"

    Public slot10 = "10"
    Public slot10chance = 10

    Public ItemProduct10 As String
    Public ItemDecscription10 As String
    Public ItemCategory10 As String
    Public ItemImage10 As String

    ''' <summary>
    ''' Here the slot number has two digits, so EcodeText110 is column 1 of slot 10, and
    ''' EcodeText210 is column 2 of slot 10.
    ''' </summary>
    Public EcodeText110 As String
    Public EcodeText210 As String

    Public SpeedupTimer10 As Integer
    Public PointBoost10 As Integer
    Public TimeDuration10 As Integer
    Public ItemPoints10 As Integer

#End Region

#Region "item 11"

    Public slot11 = "11"
    Public slot11chance = 10

    Public ItemProduct11 As String
    Public ItemDecscription11 As String
    Public ItemCategory11 As String
    Public ItemImage11 As String

    ''' <summary>
    ''' EcodeText111 reads as column 1 of slot 11, not as an extra field of slot 1; slot 1's
    ''' column-1 field is EcodeText11.
    ''' </summary>
    Public EcodeText111 As String
    Public EcodeText211 As String

    Public SpeedupTimer11 As Integer
    Public PointBoost11 As Integer
    Public TimeDuration11 As Integer
    Public ItemPoints11 As Integer

#End Region

#Region "item 12"

    Public slot12 = "12"
    ''' <summary>
    ''' Slot 12 is the only slot whose default chance is 1 rather than 10, one tenth of each other
    ''' slot's default.
    ''' </summary>
    Public slot12chance = 1

    Public ItemProduct12 As String
    Public ItemDecscription12 As String
    Public ItemCategory12 As String
    Public ItemImage12 As String

    Public EcodeText112 As String
    Public EcodeText212 As String

    Public SpeedupTimer12 As Integer
    Public PointBoost12 As Integer
    Public TimeDuration12 As Integer
    Public ItemPoints12 As Integer

#End Region

    ''' <summary>
    ''' Fills the slot fields from RewardItems rows of type 3, matching each row to a slot by its
    ''' ID. A slot with no matching row keeps its earlier or default values. If two rows share an
    ''' ID, the later one read wins. Any exception ends loading and is written to the monitor
    ''' log. Fields set before the failure keep their new values, and the rest keep their old
    ''' ones.
    ''' </summary>
    Sub LoadRoulette()
        ' The connection call sits inside the Try, so a failure to connect is also logged rather
        ' than thrown to the caller.
        Try
            ' Runs before the command is built and executed. `OleDbCommand.ExecuteReader` throws
            ' if its connection is not open, and any such throw lands in the Catch below.
            ConnectItemShop()

            ' `SELECT *` with no ORDER BY. Every column named in the cases below must exist in
            ' RewardItems; `OleDbDataReader.Item` throws `IndexOutOfRangeException` for an unknown
            ' column name, which ends loading at the first row that reaches that lookup.
            CMD_SHOP = New OleDb.OleDbCommand("select * from RewardItems WHERE RewardItemType=3", STRCON_SHOP)
            ' The reader is forward-only, so each row is seen once in whatever order the provider
            ' returns it. That order decides which duplicate ID is applied last.
            DR_SHOP = CMD_SHOP.ExecuteReader

            ' Read returns False at the end, so an empty result leaves every field unchanged and
            ' simply falls through to the Finally.
            While DR_SHOP.Read
                ' ID comes back as `Object` and is compared late-bound against the integer
                ' literals. Rows with an ID outside 1 through 12 match no Case and are skipped
                ' without any log entry, because there is no Case Else.
                Select Case DR_SHOP.Item("ID")

                    Case 1
                        ' Example: a row with ID 1 and SLOT "Bonus" sets slot1 to "[1] Bonus". The
                        ' bracketed number comes from the Case, not from the row, so it always
                        ' matches the slot the row fills.
                        slot1 = "[1] " & DR_SHOP.Item("SLOT")
                        ' No range check is made here: zero, negative or very large CHANCE values
                        ' are stored as read.
                        slot1chance = DR_SHOP.Item("CHANCE")
                        ' These string assignments rely on implicit conversion from `Object`. A
                        ' DBNull in any of these four columns throws `InvalidCastException`, which
                        ' stops the loop at this row. Fields already assigned in this case keep
                        ' their new values.
                        ItemProduct1 = DR_SHOP.Item("ItemReward")
                        ItemCategory1 = DR_SHOP.Item("RewardCategory")
                        ItemDecscription1 = DR_SHOP.Item("RewardDecscription")
                        ItemImage1 = DR_SHOP.Item("RewardImage")

                        ' Unlike the four text columns above, the two code columns may be null. A
                        ' null stores `Nothing`, which also clears a value left by an earlier row
                        ' or an earlier load, so readers should test for `Nothing`, not DBNull.
                        If IsDBNull(DR_SHOP.Item("RewardEcode1")) Then
                            EcodeText11 = Nothing
                        Else
                            EcodeText11 = DR_SHOP.Item("RewardEcode1")
                        End If

                        If IsDBNull(DR_SHOP.Item("RewardEcode2")) Then
                            EcodeText21 = Nothing
                        Else
                            EcodeText21 = DR_SHOP.Item("RewardEcode2")
                        End If

                        ' Implicit conversion to `Integer`: DBNull throws `InvalidCastException`,
                        ' a value beyond the `Integer` range throws `OverflowException`, and a
                        ' fractional value is rounded to the nearest even number, so 2.5 becomes 2
                        ' and 3.5 becomes 4.
                        SpeedupTimer1 = DR_SHOP.Item("SpeedupTimer")
                        PointBoost1 = DR_SHOP.Item("PointBoost")
                        TimeDuration1 = DR_SHOP.Item("TimeDuration")
                        ItemPoints1 = DR_SHOP.Item("RewardPoints")

                    ' Cases 2 through 12 repeat Case 1 with their own slot's fields. A new or
                    ' renamed column has to be added to all twelve cases to keep the slots in
                    ' step.
                    Case 2
                        slot2 = "[2] " & DR_SHOP.Item("SLOT")
                        slot2chance = DR_SHOP.Item("CHANCE")
                        ItemProduct2 = DR_SHOP.Item("ItemReward")
                        ItemCategory2 = DR_SHOP.Item("RewardCategory")
                        ItemDecscription2 = DR_SHOP.Item("RewardDecscription")
                        ItemImage2 = DR_SHOP.Item("RewardImage")

                        If IsDBNull(DR_SHOP.Item("RewardEcode1")) Then
                            EcodeText12 = Nothing
                        Else
                            EcodeText12 = DR_SHOP.Item("RewardEcode1")
                        End If

                        If IsDBNull(DR_SHOP.Item("RewardEcode2")) Then
                            EcodeText22 = Nothing
                        Else
                            EcodeText22 = DR_SHOP.Item("RewardEcode2")
                        End If

                        SpeedupTimer2 = DR_SHOP.Item("SpeedupTimer")
                        PointBoost2 = DR_SHOP.Item("PointBoost")
                        TimeDuration2 = DR_SHOP.Item("TimeDuration")
                        ItemPoints2 = DR_SHOP.Item("RewardPoints")

                    Case 3
                        ' Each case copies the same ten columns; only the target fields and the
                        ' bracketed prefix differ from case to case.
                        slot3 = "[3] " & DR_SHOP.Item("SLOT")
                        slot3chance = DR_SHOP.Item("CHANCE")
                        ItemProduct3 = DR_SHOP.Item("ItemReward")
                        ItemCategory3 = DR_SHOP.Item("RewardCategory")
                        ItemDecscription3 = DR_SHOP.Item("RewardDecscription")
                        ItemImage3 = DR_SHOP.Item("RewardImage")

                        If IsDBNull(DR_SHOP.Item("RewardEcode1")) Then
                            EcodeText13 = Nothing
                        Else
                            EcodeText13 = DR_SHOP.Item("RewardEcode1")
                        End If

                        If IsDBNull(DR_SHOP.Item("RewardEcode2")) Then
                            EcodeText23 = Nothing
                        Else
                            EcodeText23 = DR_SHOP.Item("RewardEcode2")
                        End If

                        SpeedupTimer3 = DR_SHOP.Item("SpeedupTimer")
                        PointBoost3 = DR_SHOP.Item("PointBoost")
                        TimeDuration3 = DR_SHOP.Item("TimeDuration")
                        ItemPoints3 = DR_SHOP.Item("RewardPoints")

                    Case 4
                        slot4 = "[4] " & DR_SHOP.Item("SLOT")
                        slot4chance = DR_SHOP.Item("CHANCE")
                        ItemProduct4 = DR_SHOP.Item("ItemReward")
                        ItemCategory4 = DR_SHOP.Item("RewardCategory")
                        ItemDecscription4 = DR_SHOP.Item("RewardDecscription")
                        ItemImage4 = DR_SHOP.Item("RewardImage")

                        If IsDBNull(DR_SHOP.Item("RewardEcode1")) Then
                            EcodeText14 = Nothing
                        Else
                            EcodeText14 = DR_SHOP.Item("RewardEcode1")
                        End If

                        If IsDBNull(DR_SHOP.Item("RewardEcode2")) Then
                            EcodeText24 = Nothing
                        Else
                            EcodeText24 = DR_SHOP.Item("RewardEcode2")
                        End If

                        SpeedupTimer4 = DR_SHOP.Item("SpeedupTimer")
                        PointBoost4 = DR_SHOP.Item("PointBoost")
                        TimeDuration4 = DR_SHOP.Item("TimeDuration")
                        ItemPoints4 = DR_SHOP.Item("RewardPoints")

                    Case 5
                        slot5 = "[5] " & DR_SHOP.Item("SLOT")
                        slot5chance = DR_SHOP.Item("CHANCE")
                        ItemProduct5 = DR_SHOP.Item("ItemReward")
                        ItemCategory5 = DR_SHOP.Item("RewardCategory")
                        ItemDecscription5 = DR_SHOP.Item("RewardDecscription")
                        ItemImage5 = DR_SHOP.Item("RewardImage")

                        If IsDBNull(DR_SHOP.Item("RewardEcode1")) Then
                            EcodeText15 = Nothing
                        Else
                            EcodeText15 = DR_SHOP.Item("RewardEcode1")
                        End If

                        If IsDBNull(DR_SHOP.Item("RewardEcode2")) Then
                            EcodeText25 = Nothing
                        Else
                            EcodeText25 = DR_SHOP.Item("RewardEcode2")
                        End If

                        SpeedupTimer5 = DR_SHOP.Item("SpeedupTimer")
                        PointBoost5 = DR_SHOP.Item("PointBoost")
                        TimeDuration5 = DR_SHOP.Item("TimeDuration")
                        ItemPoints5 = DR_SHOP.Item("RewardPoints")

                    Case 6
                        slot6 = "[6] " & DR_SHOP.Item("SLOT")
                        slot6chance = DR_SHOP.Item("CHANCE")
                        ItemProduct6 = DR_SHOP.Item("ItemReward")
                        ItemCategory6 = DR_SHOP.Item("RewardCategory")
                        ItemDecscription6 = DR_SHOP.Item("RewardDecscription")
                        ItemImage6 = DR_SHOP.Item("RewardImage")

                        If IsDBNull(DR_SHOP.Item("RewardEcode1")) Then
                            EcodeText16 = Nothing
                        Else
                            EcodeText16 = DR_SHOP.Item("RewardEcode1")
                        End If

                        If IsDBNull(DR_SHOP.Item("RewardEcode2")) Then
                            EcodeText26 = Nothing
                        Else
                            EcodeText26 = DR_SHOP.Item("RewardEcode2")
                        End If

                        SpeedupTimer6 = DR_SHOP.Item("SpeedupTimer")
                        PointBoost6 = DR_SHOP.Item("PointBoost")
                        TimeDuration6 = DR_SHOP.Item("TimeDuration")
                        ItemPoints6 = DR_SHOP.Item("RewardPoints")

                    Case 7
                        slot7 = "[7] " & DR_SHOP.Item("SLOT")
                        slot7chance = DR_SHOP.Item("CHANCE")
                        ItemProduct7 = DR_SHOP.Item("ItemReward")
                        ItemCategory7 = DR_SHOP.Item("RewardCategory")
                        ItemDecscription7 = DR_SHOP.Item("RewardDecscription")
                        ItemImage7 = DR_SHOP.Item("RewardImage")

                        If IsDBNull(DR_SHOP.Item("RewardEcode1")) Then
                            EcodeText17 = Nothing
                        Else
                            EcodeText17 = DR_SHOP.Item("RewardEcode1")
                        End If

                        If IsDBNull(DR_SHOP.Item("RewardEcode2")) Then
                            EcodeText27 = Nothing
                        Else
                            EcodeText27 = DR_SHOP.Item("RewardEcode2")
                        End If

                        SpeedupTimer7 = DR_SHOP.Item("SpeedupTimer")
                        PointBoost7 = DR_SHOP.Item("PointBoost")
                        TimeDuration7 = DR_SHOP.Item("TimeDuration")
                        ItemPoints7 = DR_SHOP.Item("RewardPoints")

                    Case 8
                        slot8 = "[8] " & DR_SHOP.Item("SLOT")
                        slot8chance = DR_SHOP.Item("CHANCE")
                        ItemProduct8 = DR_SHOP.Item("ItemReward")
                        ItemCategory8 = DR_SHOP.Item("RewardCategory")
                        ItemDecscription8 = DR_SHOP.Item("RewardDecscription")
                        ItemImage8 = DR_SHOP.Item("RewardImage")

                        If IsDBNull(DR_SHOP.Item("RewardEcode1")) Then
                            EcodeText18 = Nothing
                        Else
                            EcodeText18 = DR_SHOP.Item("RewardEcode1")
                        End If

                        If IsDBNull(DR_SHOP.Item("RewardEcode2")) Then
                            EcodeText28 = Nothing
                        Else
                            EcodeText28 = DR_SHOP.Item("RewardEcode2")
                        End If

                        SpeedupTimer8 = DR_SHOP.Item("SpeedupTimer")
                        PointBoost8 = DR_SHOP.Item("PointBoost")
                        TimeDuration8 = DR_SHOP.Item("TimeDuration")
                        ItemPoints8 = DR_SHOP.Item("RewardPoints")

                    Case 9
                        slot9 = "[9] " & DR_SHOP.Item("SLOT")
                        slot9chance = DR_SHOP.Item("CHANCE")
                        ItemProduct9 = DR_SHOP.Item("ItemReward")
                        ItemCategory9 = DR_SHOP.Item("RewardCategory")
                        ItemDecscription9 = DR_SHOP.Item("RewardDecscription")
                        ItemImage9 = DR_SHOP.Item("RewardImage")

                        If IsDBNull(DR_SHOP.Item("RewardEcode1")) Then
                            EcodeText19 = Nothing
                        Else
                            EcodeText19 = DR_SHOP.Item("RewardEcode1")
                        End If

                        If IsDBNull(DR_SHOP.Item("RewardEcode2")) Then
                            EcodeText29 = Nothing
                        Else
                            EcodeText29 = DR_SHOP.Item("RewardEcode2")
                        End If

                        SpeedupTimer9 = DR_SHOP.Item("SpeedupTimer")
                        PointBoost9 = DR_SHOP.Item("PointBoost")
                        TimeDuration9 = DR_SHOP.Item("TimeDuration")
                        ItemPoints9 = DR_SHOP.Item("RewardPoints")

                    Case 10
                        ' Two-digit slots get the same prefix form, for example "[10] " followed
                        ' by the SLOT value.
                        slot10 = "[10] " & DR_SHOP.Item("SLOT")
                        slot10chance = DR_SHOP.Item("CHANCE")
                        ItemProduct10 = DR_SHOP.Item("ItemReward")
                        ItemCategory10 = DR_SHOP.Item("RewardCategory")
                        ItemDecscription10 = DR_SHOP.Item("RewardDecscription")
                        ItemImage10 = DR_SHOP.Item("RewardImage")

                        If IsDBNull(DR_SHOP.Item("RewardEcode1")) Then
                            EcodeText110 = Nothing
                        Else
                            EcodeText110 = DR_SHOP.Item("RewardEcode1")
                        End If

                        If IsDBNull(DR_SHOP.Item("RewardEcode2")) Then
                            EcodeText210 = Nothing
                        Else
                            EcodeText210 = DR_SHOP.Item("RewardEcode2")
                        End If

                        SpeedupTimer10 = DR_SHOP.Item("SpeedupTimer")
                        PointBoost10 = DR_SHOP.Item("PointBoost")
                        TimeDuration10 = DR_SHOP.Item("TimeDuration")
                        ItemPoints10 = DR_SHOP.Item("RewardPoints")

                    Case 11
                        slot11 = "[11] " & DR_SHOP.Item("SLOT")
                        slot11chance = DR_SHOP.Item("CHANCE")
                        ItemProduct11 = DR_SHOP.Item("ItemReward")
                        ItemCategory11 = DR_SHOP.Item("RewardCategory")
                        ItemDecscription11 = DR_SHOP.Item("RewardDecscription")
                        ItemImage11 = DR_SHOP.Item("RewardImage")

                        If IsDBNull(DR_SHOP.Item("RewardEcode1")) Then
                            ' Column 1 of slot 11 goes to EcodeText111, and column 2 goes to
                            ' EcodeText211 below.
                            EcodeText111 = Nothing
                        Else
                            EcodeText111 = DR_SHOP.Item("RewardEcode1")
                        End If

                        If IsDBNull(DR_SHOP.Item("RewardEcode2")) Then
                            EcodeText211 = Nothing
                        Else
                            EcodeText211 = DR_SHOP.Item("RewardEcode2")
                        End If

                        SpeedupTimer11 = DR_SHOP.Item("SpeedupTimer")
                        PointBoost11 = DR_SHOP.Item("PointBoost")
                        TimeDuration11 = DR_SHOP.Item("TimeDuration")
                        ItemPoints11 = DR_SHOP.Item("RewardPoints")

                    Case 12
                        ' Slot 12's loaded CHANCE replaces its default of 1 just as the other
                        ' slots replace their default of 10; nothing here keeps slot 12 different
                        ' once loaded.
                        slot12 = "[12] " & DR_SHOP.Item("SLOT")
                        slot12chance = DR_SHOP.Item("CHANCE")
                        ItemProduct12 = DR_SHOP.Item("ItemReward")
                        ItemCategory12 = DR_SHOP.Item("RewardCategory")
                        ItemDecscription12 = DR_SHOP.Item("RewardDecscription")
                        ItemImage12 = DR_SHOP.Item("RewardImage")

                        If IsDBNull(DR_SHOP.Item("RewardEcode1")) Then
                            EcodeText112 = Nothing
                        Else
                            EcodeText112 = DR_SHOP.Item("RewardEcode1")
                        End If

                        If IsDBNull(DR_SHOP.Item("RewardEcode2")) Then
                            EcodeText212 = Nothing
                        Else
                            EcodeText212 = DR_SHOP.Item("RewardEcode2")
                        End If

                        SpeedupTimer12 = DR_SHOP.Item("SpeedupTimer")
                        PointBoost12 = DR_SHOP.Item("PointBoost")
                        TimeDuration12 = DR_SHOP.Item("TimeDuration")
                        ItemPoints12 = DR_SHOP.Item("RewardPoints")

                End Select

            End While

        Catch ex As Exception
            ' Only the exception message is logged, with the method name as a prefix. The row ID
            ' and column being read when it failed are not recorded, and the exception is not
            ' passed on to the caller.
            MonitorLog("LoadRoulette: " & ex.Message)
        Finally
            ' Runs whether the loop finishes, the query fails or a conversion throws, so the close
            ' call follows every path through the Try.
            CloseItemShopCon()
        End Try
    End Sub

End Module
