' Brings an existing MySQL database up to the column and table layout the application expects, one
' step at a time. UpgradeSchema is the entry point: it adds item.STax_Included and
' setting.Version, writes the running assembly version into setting, then calls the numbered
' steps, PreGST, GST and U22300 in a fixed order. Each step opens its own connection from the
' MySQLConn connection string and reads a table's column names through a SELECT * reader. It
' issues ALTER TABLE only when a marker column is missing, so rerunning the chain on an upgraded
' database adds nothing. Later steps place new columns AFTER columns that earlier steps add, which
' is why the call order matters.
Imports MySql.Data.MySqlClient

''' <summary>
''' Has only Shared methods and no fields. Every step builds its own connection and commands, so a
''' step can be called alone as long as the columns it positions against already exist.
''' </summary>
Public Class UpdateDB
    ''' <summary>
    ''' Runs its own two checks on one connection, then calls every later step even when those
    ''' checks failed, because the Catch only reports the error and closes the connection.
    ''' </summary>
    Public Shared Sub UpgradeSchema()
        Dim connect As New MySqlConnection
        Dim cmd_item As New MySqlCommand
        Dim cmd_itemno As New MySqlCommand
        Dim cmd_setting As New MySqlCommand
        Dim cmd_settingno As New MySqlCommand
        Dim cmd_up As New MySqlCommand
        Dim cmd_up1 As New MySqlCommand
        Dim dr_item As MySqlDataReader
        Dim dr_setting As MySqlDataReader
        ' True means the column is still missing. The name scan below clears it when the column is
        ' found.
        Dim chk_item As Boolean = True
        Dim chk_setting As Boolean = True

        Try
            ' The connection string is the MySQLConn entry of the application configuration, with
            ' surrounding whitespace trimmed. If that entry is absent, the indexer returns Nothing
            ' and reading ConnectionString throws, which lands in the Catch.
            connect.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            connect.Open()

            ' The query is used only for its schema. No row is ever read, only the column names.
            cmd_item.CommandText = "select * FROM item"
            cmd_item.Connection = connect
            dr_item = cmd_item.ExecuteReader
            ' The reader gives the column names even when the table has no rows.
            If dr_item.FieldCount > 0 Then

                Dim str As String
                ' The loop does not stop at a match, so it scans every column. Under the default
                ' Option Compare Binary the comparison is case-sensitive, so a column spelled
                ' stax_included would not count as found.
                For i As Integer = 0 To dr_item.FieldCount - 1
                    str = dr_item.GetName(i)
                    If str = "STax_Included" Then
                        chk_item = False
                    End If
                Next
            End If
            ' The reader has to be disposed before the next command runs on this connection,
            ' because a MySqlConnection allows only one open reader at a time.
            dr_item.Dispose()

            If chk_item = True Then
                ' The column is positioned after Custom3, so item must already have Custom3. If
                ' this throws, the backfill and the whole setting part below are skipped.
                cmd_itemno.CommandText = "ALTER TABLE `item`  ADD `STax_Included` VARCHAR(100) DEFAULT NULL  AFTER `Custom3`;"
                cmd_itemno.Connection = connect
                cmd_itemno.ExecuteNonQuery()

                ' Every existing item is set to 'Included' in the same pass that adds the column,
                ' so old rows do not stay NULL. Rows inserted later get NULL unless the inserting
                ' code sets a value.
                cmd_up1.CommandText = "UPDATE item SET STax_Included='Included'"
                cmd_up1.Connection = connect
                cmd_up1.ExecuteNonQuery()
            End If


            cmd_setting.CommandText = "select * FROM setting"
            cmd_setting.Connection = connect
            dr_setting = cmd_setting.ExecuteReader
            ' The same column check applies here. If setting has no rows, the UPDATE below changes
            ' no rows.
            If dr_setting.FieldCount > 0 Then

                Dim str1 As String
                For j As Integer = 0 To dr_setting.FieldCount - 1
                    str1 = dr_setting.GetName(j)
                    If str1 = "Version" Then
                        chk_setting = False
                    End If
                Next
            End If
            dr_setting.Dispose()

            If chk_setting = True Then
                ' Version goes after Backup_Path. U22240 later positions gname after Version, so
                ' this must have run first.
                cmd_settingno.CommandText = "ALTER TABLE `setting`  ADD `Version` VARCHAR(100) DEFAULT NULL AFTER `Backup_Path`;"
                cmd_settingno.Connection = connect
                cmd_settingno.ExecuteNonQuery()
            End If

            cmd_up.CommandText = "UPDATE setting SET Version='" & My.Application.Info.Version.ToString & "'"
            cmd_up.Connection = connect
            cmd_up.ExecuteNonQuery()

            ' The connection is closed before the steps below run, because each of them opens its
            ' own.
            connect.Close()

        Catch ex As Exception
            ' A failure anywhere above is shown to the user and skips the rest of this block,
            ' including the version stamp, but not the step calls that follow.
            MsgBox(ex.Message)
            connect.Close()
        End Try

        ' Each step catches its own errors, so a failed step does not stop the later ones. The
        ' order still matters: GST anchors its sales columns on Bill_Time and Return_Time from
        ' U22240, and U22300 anchors on ccode from PreGST.
        U22180()
        U22190()
        U22200()
        U22210()
        U22240()
        PreGST()
        GST()
        U22300()

    End Sub

    ''' <summary>
    ''' Adds salesreturn.P_Rate and fills it from item. The column's presence also marks that the
    ''' fill has run, so the UPDATE is never repeated.
    ''' </summary>
    Public Shared Sub U22180()
        Dim connect As New MySqlConnection
        Dim cmd_salesreturn As New MySqlCommand
        Dim cmd_salesreturnno As New MySqlCommand
        Dim cmd_up As New MySqlCommand
        Dim dr_salesreturn As MySqlDataReader
        Dim chk_salesreturn As Boolean = True

        Try
            connect.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            connect.Open()

            cmd_salesreturn.CommandText = "select * FROM salesreturn"
            cmd_salesreturn.Connection = connect
            dr_salesreturn = cmd_salesreturn.ExecuteReader
            If dr_salesreturn.FieldCount > 0 Then

                Dim str As String
                For i As Integer = 0 To dr_salesreturn.FieldCount - 1
                    str = dr_salesreturn.GetName(i)
                    If str = "P_Rate" Then
                        chk_salesreturn = False
                    End If
                Next
            End If
            dr_salesreturn.Dispose()

            If chk_salesreturn = True Then
                ' Existing rows first receive the implicit default of a NOT NULL DOUBLE column,
                ' and the UPDATE below then overwrites it. Group_Name must already exist in
                ' salesreturn for the AFTER clause.
                cmd_salesreturnno.CommandText = "ALTER TABLE `salesreturn` ADD `P_Rate` DOUBLE(10,2) NOT NULL  AFTER `Group_Name`;"
                cmd_salesreturnno.Connection = connect
                cmd_salesreturnno.ExecuteNonQuery()

                ' Correlated subquery: each return row takes the P_Rate of the item with the same
                ' Item_Code, or 0 when no item has that code any more. An Item_Code matching more
                ' than one item row makes the statement fail. It runs only in the pass that adds
                ' the column.
                cmd_up.CommandText = "UPDATE `salesreturn` SET `P_Rate`=IFNULL((SELECT P_Rate from item Where Item_Code=salesreturn.Item_Code),0)"
                cmd_up.Connection = connect
                cmd_up.ExecuteNonQuery()
            End If

            connect.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
            connect.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Creates the alteration table and adds the generateid.Alteration column. Whether to act is
    ''' decided by a row query rather than a schema check: a missing table makes the SELECT throw
    ''' with the flag still True, and a table holding at least one row turns the step off. No error
    ''' from this method is shown to the user.
    ''' </summary>
    Public Shared Sub U22190()
        Dim connect As New MySqlConnection
        Dim cmd_alteration As New MySqlCommand
        Dim cmd_alterationno As New MySqlCommand
        Dim cmd_alterationcr As New MySqlCommand
        Dim dr_alteration As MySqlDataReader
        Dim chk_alteration As Boolean = True

        Try
            connect.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            connect.Open()

            cmd_alteration.CommandText = "select * FROM alteration"
            cmd_alteration.Connection = connect
            dr_alteration = cmd_alteration.ExecuteReader
            ' Read returns True only when at least one row exists. An existing but empty
            ' alteration table leaves the flag True, and CREATE TABLE IF NOT EXISTS below then
            ' leaves that table as it is.
            If dr_alteration.Read = True Then
                chk_alteration = False
            End If
            dr_alteration.Dispose()

            connect.Close()

        Catch ex As Exception
            ' The exception is swallowed. When it comes from a missing alteration table, the flag
            ' is still True and the creation below runs.
            connect.Close()
        End Try

        If chk_alteration = True Then
            Dim chk_generateid As Boolean = True
            Try
                ' The same connection object is reopened after Close, and its connection string is
                ' set again first.
                connect.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
                connect.Open()

                cmd_alteration.CommandText = "select * FROM generateid"
                cmd_alteration.Connection = connect
                dr_alteration = cmd_alteration.ExecuteReader
                ' Here the column-name scan runs only after Read finds a row, so the check depends
                ' on generateid holding at least one row.
                If dr_alteration.Read = True Then
                    Dim str As String
                    For i As Integer = 0 To dr_alteration.FieldCount - 1
                        str = dr_alteration.GetName(i)
                        If str = "Alteration" Then
                            chk_generateid = False
                        End If
                    Next
                End If
                dr_alteration.Dispose()

                If chk_generateid = True Then
                ' Alteration goes after Employee. This ALTER runs before the CREATE, so if it
                ' throws, the table is not created in this pass.
                cmd_alterationno.CommandText = "ALTER TABLE `generateid` ADD `Alteration` INT(100) NOT NULL  AFTER `Employee`;"
                cmd_alterationno.Connection = connect
                cmd_alterationno.ExecuteNonQuery()
                End If

                ' This test always passes, because the whole block is already guarded by
                ' chk_alteration.
                If chk_alteration = True Then
                ' Every column except ID and FStatus is NOT NULL with no default, so inserts must
                ' supply all of them. ID is filled by AUTO_INCREMENT, and FStatus may be left
                ' NULL.
                cmd_alterationcr.CommandText = "CREATE TABLE IF NOT EXISTS `alteration` (`ID` int(50) NOT NULL AUTO_INCREMENT,`Alt_No` varchar(50) COLLATE utf8_unicode_ci NOT NULL,`Bill_No` varchar(50) COLLATE utf8_unicode_ci NOT NULL,`Customer_ID` varchar(50) COLLATE utf8_unicode_ci NOT NULL,`Customer_Name` varchar(200) COLLATE utf8_unicode_ci NOT NULL,`Mobile` varchar(20) COLLATE utf8_unicode_ci NOT NULL,`Barcode` varchar(50) COLLATE utf8_unicode_ci NOT NULL,`Item_Name` varchar(200) COLLATE utf8_unicode_ci NOT NULL,`Qty` double(10,2) NOT NULL,`Sales_Person` varchar(200) COLLATE utf8_unicode_ci NOT NULL,`Status` varchar(50) COLLATE utf8_unicode_ci NOT NULL,`Charge` double(10,2) NOT NULL,`Delivery_Date` date NOT NULL,`Act_Date` datetime NOT NULL,`Type` varchar(50) COLLATE utf8_unicode_ci NOT NULL,`Bill_Status` varchar(50) COLLATE utf8_unicode_ci NOT NULL,`Remarks` text COLLATE utf8_unicode_ci NOT NULL,`Login_Name` varchar(100) COLLATE utf8_unicode_ci NOT NULL,`FStatus` varchar(100) COLLATE utf8_unicode_ci DEFAULT NULL,PRIMARY KEY (`ID`)) ENGINE=InnoDB  DEFAULT CHARSET=utf8 COLLATE=utf8_unicode_ci;"
                cmd_alterationcr.Connection = connect
                cmd_alterationcr.ExecuteNonQuery()
                End If

                connect.Close()

            Catch ex As Exception
                connect.Close()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Adds the terms text columns to printsetting and the RW_Point and Point_Amt pair to
    ''' salesinvoice. Each ALTER adds two columns in one statement, and only the first of each pair
    ''' is checked.
    ''' </summary>
    Public Shared Sub U22200()
        Dim connect As New MySqlConnection
        Dim cmd_printsetting As New MySqlCommand
        Dim cmd_printsettingno As New MySqlCommand
        Dim cmd_salesinvoice As New MySqlCommand
        Dim cmd_salesinvoiceno As New MySqlCommand
        Dim dr_printsetting As MySqlDataReader
        Dim dr_salesinvoice As MySqlDataReader
        Dim chk_printsetting As Boolean = True
        Dim chk_salesinvoice As Boolean = True

        Try
            connect.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            connect.Open()

            cmd_printsetting.CommandText = "select * FROM printsetting"
            cmd_printsetting.Connection = connect
            dr_printsetting = cmd_printsetting.ExecuteReader
            If dr_printsetting.FieldCount > 0 Then

                Dim str As String
                For i As Integer = 0 To dr_printsetting.FieldCount - 1
                    str = dr_printsetting.GetName(i)
                    If str = "si_terms" Then
                        chk_printsetting = False
                    End If
                Next
            End If
            dr_printsetting.Dispose()

            If chk_printsetting = True Then
                ' sr_terms is positioned after si_terms within the same statement. The clauses are
                ' applied in order, so si_terms exists by then.
                cmd_printsettingno.CommandText = "ALTER TABLE `printsetting` ADD `si_terms` TEXT DEFAULT NULL AFTER `Logo`, ADD `sr_terms` TEXT DEFAULT NULL AFTER `si_terms`;"
                cmd_printsettingno.Connection = connect
                cmd_printsettingno.ExecuteNonQuery()
            End If

            cmd_salesinvoice.CommandText = "select * FROM salesinvoice"
            cmd_salesinvoice.Connection = connect
            dr_salesinvoice = cmd_salesinvoice.ExecuteReader
            If dr_salesinvoice.FieldCount > 0 Then

                Dim str As String
                For i As Integer = 0 To dr_salesinvoice.FieldCount - 1
                    str = dr_salesinvoice.GetName(i)
                    If str = "RW_Point" Then
                        chk_salesinvoice = False
                    End If
                Next
            End If
            dr_salesinvoice.Dispose()

            If chk_salesinvoice = True Then
                ' Existing invoices get the implicit default of 0 in both NOT NULL columns.
                ' Point_Amt later becomes the anchor for Bill_Time in U22240.
                cmd_salesinvoiceno.CommandText = "ALTER TABLE `salesinvoice` ADD `RW_Point` INT(100) NOT NULL AFTER `Adjust_Bill`, ADD `Point_Amt` DOUBLE(10,2) NOT NULL AFTER `RW_Point`;"
                cmd_salesinvoiceno.Connection = connect
                cmd_salesinvoiceno.ExecuteNonQuery()
            End If

            connect.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
            connect.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Creates the cloudsetting table when the SELECT on it fails or returns no rows. Nothing is
    ''' reported to the user from either half.
    ''' </summary>
    Public Shared Sub U22210()
        Dim connect As New MySqlConnection
        Dim cmd_cloudsetting As New MySqlCommand
        Dim dr_cloudsetting As MySqlDataReader
        Dim chk_cloudsetting As Boolean = True

        Try
            connect.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            connect.Open()

            cmd_cloudsetting.CommandText = "select * FROM cloudsetting"
            cmd_cloudsetting.Connection = connect
            dr_cloudsetting = cmd_cloudsetting.ExecuteReader
            ' An existing table with no rows leaves the flag True. CREATE TABLE IF NOT EXISTS then
            ' does nothing.
            If dr_cloudsetting.Read = True Then
                chk_cloudsetting = False
            End If
            dr_cloudsetting.Dispose()

            connect.Close()
        Catch ex As Exception
            connect.Close()
        End Try

        ' cmd_cloudsetting is reused for the CREATE. Its reader was disposed above, so the
        ' connection has no open reader.
        If chk_cloudsetting = True Then
            Try
                connect.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
                connect.Open()

                ' Every column except ID is NOT NULL with no default, so inserts must supply
                ' DataSource, Username, Password, DBName, Sync and syncsts.
                cmd_cloudsetting.CommandText = "CREATE TABLE IF NOT EXISTS `cloudsetting` (`ID` int(100) NOT NULL AUTO_INCREMENT,`DataSource` varchar(100) COLLATE utf8_unicode_ci NOT NULL,`Username` varchar(100) COLLATE utf8_unicode_ci NOT NULL,`Password` varchar(100) COLLATE utf8_unicode_ci NOT NULL,`DBName` varchar(100) COLLATE utf8_unicode_ci NOT NULL,`Sync` tinyint(1) NOT NULL,`syncsts` tinyint(1) NOT NULL,PRIMARY KEY (`ID`)) ENGINE=InnoDB DEFAULT CHARSET=utf8 COLLATE=utf8_unicode_ci;"
                cmd_cloudsetting.Connection = connect
                cmd_cloudsetting.ExecuteNonQuery()

                connect.Close()
            Catch ex As Exception
                connect.Close()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Adds salesinvoice.Bill_Time, salesreturn.Return_Time and setting.gname. It depends on
    ''' Point_Amt (U22200), P_Rate (U22180) and Version (UpgradeSchema) already existing.
    ''' </summary>
    Public Shared Sub U22240()
        Dim connect As New MySqlConnection
        Dim cmd_salesinvoice As New MySqlCommand
        Dim cmd_salesinvoiceno As New MySqlCommand
        Dim cmd_salesreturn As New MySqlCommand
        Dim cmd_salesreturnno As New MySqlCommand
        Dim cmd_setting As New MySqlCommand
        Dim cmd_settingno As New MySqlCommand
        Dim dr_salesinvoice As MySqlDataReader
        Dim dr_salesreturn As MySqlDataReader
        Dim dr_setting As MySqlDataReader
        Dim chk_salesinvoice As Boolean = True
        Dim chk_salesreturn As Boolean = True
        Dim chk_setting As Boolean = True

        ' All three checks share one connection. A failure in any of them skips the tables after
        ' it in this step.
        Try
            connect.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            connect.Open()

            cmd_salesinvoice.CommandText = "select * FROM salesinvoice"
            cmd_salesinvoice.Connection = connect
            dr_salesinvoice = cmd_salesinvoice.ExecuteReader
            If dr_salesinvoice.FieldCount > 0 Then

                Dim str As String
                For i As Integer = 0 To dr_salesinvoice.FieldCount - 1
                    str = dr_salesinvoice.GetName(i)
                    If str = "Bill_Time" Then
                        chk_salesinvoice = False
                    End If
                Next
            End If
            dr_salesinvoice.Dispose()

            If chk_salesinvoice = True Then
                ' Bill_Time is TIME NOT NULL with no default, so existing invoices take the
                ' implicit 00:00:00.
                cmd_salesinvoiceno.CommandText = "ALTER TABLE `salesinvoice` ADD `Bill_Time` TIME NOT NULL  AFTER `Point_Amt`;"
                cmd_salesinvoiceno.Connection = connect
                cmd_salesinvoiceno.ExecuteNonQuery()
            End If

            cmd_salesreturn.CommandText = "select * FROM salesreturn"
            cmd_salesreturn.Connection = connect
            dr_salesreturn = cmd_salesreturn.ExecuteReader
            If dr_salesreturn.FieldCount > 0 Then

                Dim str As String
                For i As Integer = 0 To dr_salesreturn.FieldCount - 1
                    str = dr_salesreturn.GetName(i)
                    If str = "Return_Time" Then
                        chk_salesreturn = False
                    End If
                Next
            End If
            dr_salesreturn.Dispose()

            If chk_salesreturn = True Then
                ' Return_Time is anchored on P_Rate, which U22180 adds. Existing returns take the
                ' implicit 00:00:00.
                cmd_salesreturnno.CommandText = "ALTER TABLE `salesreturn` ADD `Return_Time` TIME NOT NULL  AFTER `P_Rate`;"
                cmd_salesreturnno.Connection = connect
                cmd_salesreturnno.ExecuteNonQuery()
            End If

            cmd_setting.CommandText = "select * FROM setting"
            cmd_setting.Connection = connect
            dr_setting = cmd_setting.ExecuteReader
            If dr_setting.FieldCount > 0 Then

                Dim str As String
                For i As Integer = 0 To dr_setting.FieldCount - 1
                    str = dr_setting.GetName(i)
                    If str = "gname" Then
                        chk_setting = False
                    End If
                Next
            End If
            dr_setting.Dispose()

            If chk_setting = True Then
                ' gname is a tinyint(1) column, and existing setting rows take the implicit 0.
                cmd_settingno.CommandText = "ALTER TABLE `setting` ADD `gname` tinyint(1) NOT NULL  AFTER `Version`;"
                cmd_settingno.Connection = connect
                cmd_settingno.ExecuteNonQuery()
            End If

            connect.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
            connect.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Adds setting.ccode and HSNCode to itemgroup and item. It needs gname from U22240 and
    ''' item.STax_Included from UpgradeSchema.
    ''' </summary>
    Public Shared Sub PreGST()
        Dim connect As New MySqlConnection
        Dim cmd_setting As New MySqlCommand
        Dim cmd_settingno As New MySqlCommand
        Dim cmd_itemgroup As New MySqlCommand
        Dim cmd_itemgroupno As New MySqlCommand
        Dim cmd_item As New MySqlCommand
        Dim cmd_itemno As New MySqlCommand
        Dim dr_setting As MySqlDataReader
        Dim dr_itemgroup As MySqlDataReader
        Dim dr_item As MySqlDataReader
        Dim chk_setting As Boolean = True
        Dim chk_itemgroup As Boolean = True
        Dim chk_item As Boolean = True

        Try
            connect.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            connect.Open()

            cmd_setting.CommandText = "select * FROM setting"
            cmd_setting.Connection = connect
            dr_setting = cmd_setting.ExecuteReader
            If dr_setting.FieldCount > 0 Then

                Dim str As String
                For i As Integer = 0 To dr_setting.FieldCount - 1
                    str = dr_setting.GetName(i)
                    If str = "ccode" Then
                        chk_setting = False
                    End If
                Next
            End If
            dr_setting.Dispose()

            If chk_setting = True Then
                ' ccode is another tinyint(1) column, placed after gname, and existing rows get 0.
                ' U22300 anchors its columns on ccode.
                cmd_settingno.CommandText = "ALTER TABLE `setting` ADD `ccode` TINYINT(1) NOT NULL  AFTER `gname`;"
                cmd_settingno.Connection = connect
                cmd_settingno.ExecuteNonQuery()
            End If

            cmd_itemgroup.CommandText = "select * FROM itemgroup"
            cmd_itemgroup.Connection = connect
            dr_itemgroup = cmd_itemgroup.ExecuteReader
            If dr_itemgroup.FieldCount > 0 Then

                Dim str As String
                For i As Integer = 0 To dr_itemgroup.FieldCount - 1
                    str = dr_itemgroup.GetName(i)
                    If str = "HSNCode" Then
                        chk_itemgroup = False
                    End If
                Next
            End If
            dr_itemgroup.Dispose()

            ' itemgroup and item each get their own nullable HSNCode, checked separately, so one
            ' table can gain the column while the other already has it.
            If chk_itemgroup = True Then
                cmd_itemgroupno.CommandText = "ALTER TABLE `itemgroup` ADD `HSNCode` VARCHAR(20) DEFAULT NULL  AFTER `Description`;"
                cmd_itemgroupno.Connection = connect
                cmd_itemgroupno.ExecuteNonQuery()
            End If

            cmd_item.CommandText = "select * FROM item"
            cmd_item.Connection = connect
            dr_item = cmd_item.ExecuteReader
            If dr_item.FieldCount > 0 Then

                Dim str As String
                For i As Integer = 0 To dr_item.FieldCount - 1
                    str = dr_item.GetName(i)
                    If str = "HSNCode" Then
                        chk_item = False
                    End If
                Next
            End If
            dr_item.Dispose()

            If chk_item = True Then
                ' AFTER STax_Included requires UpgradeSchema to have added that column.
                cmd_itemno.CommandText = "ALTER TABLE `item` ADD `HSNCode` VARCHAR(20) DEFAULT NULL  AFTER `STax_Included`;"
                cmd_itemno.Connection = connect
                cmd_itemno.ExecuteNonQuery()
            End If

            connect.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            connect.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Adds HSNCode plus CGST, SGST and IGST percent and amount columns to the purchase and sales
    ''' invoice and return tables. In each table HSNCode alone is checked as the marker for all
    ''' seven columns. Purchase tables place the columns after Group_Name, and sales tables after
    ''' the time columns from U22240. A failing ALTER skips the tables after it in this step.
    ''' </summary>
    Public Shared Sub GST()
        Dim connect As New MySqlConnection
        Dim cmd_purchaseinvoice As New MySqlCommand
        Dim cmd_purchaseinvoiceno As New MySqlCommand
        Dim cmd_purchasereturn As New MySqlCommand
        Dim cmd_purchasereturnno As New MySqlCommand
        Dim cmd_salesinvoice As New MySqlCommand
        Dim cmd_salesinvoiceno As New MySqlCommand
        Dim cmd_salesreturn As New MySqlCommand
        Dim cmd_salesreturnno As New MySqlCommand
        Dim dr_purchaseinvoice As MySqlDataReader
        Dim dr_purchasereturn As MySqlDataReader
        Dim dr_salesinvoice As MySqlDataReader
        Dim dr_salesreturn As MySqlDataReader
        Dim chk_purchaseinvoice As Boolean = True
        Dim chk_purchasereturn As Boolean = True
        Dim chk_salesinvoice As Boolean = True
        Dim chk_salesreturn As Boolean = True

        Try
            connect.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            connect.Open()

            cmd_purchaseinvoice.CommandText = "select * FROM purchaseinvoice"
            cmd_purchaseinvoice.Connection = connect
            dr_purchaseinvoice = cmd_purchaseinvoice.ExecuteReader
            If dr_purchaseinvoice.FieldCount > 0 Then

                Dim str As String
                For i As Integer = 0 To dr_purchaseinvoice.FieldCount - 1
                    str = dr_purchaseinvoice.GetName(i)
                    If str = "HSNCode" Then
                        chk_purchaseinvoice = False
                    End If
                Next
            End If
            dr_purchaseinvoice.Dispose()

            If chk_purchaseinvoice = True Then
                ' The seven columns are added in one statement, which is why checking HSNCode
                ' alone is taken to cover all of them. Existing rows receive each NOT NULL type's
                ' implicit default.
                cmd_purchaseinvoiceno.CommandText = "ALTER TABLE `purchaseinvoice` ADD `HSNCode` VARCHAR(20) NOT NULL AFTER `Group_Name`, ADD `CGST_Per` DOUBLE(10,2) NOT NULL AFTER `HSNCode`, ADD `CGST_Amt` DOUBLE(10,2) NOT NULL AFTER `CGST_Per`, ADD `SGST_Per` DOUBLE(10,2) NOT NULL AFTER `CGST_Amt`, ADD `SGST_Amt` DOUBLE(10,2) NOT NULL AFTER `SGST_Per`, ADD `IGST_Per` DOUBLE(10,2) NOT NULL AFTER `SGST_Amt`, ADD `IGST_Amt` DOUBLE(10,2) NOT NULL AFTER `IGST_Per`;"
                cmd_purchaseinvoiceno.Connection = connect
                cmd_purchaseinvoiceno.ExecuteNonQuery()
            End If

            cmd_purchasereturn.CommandText = "select * FROM purchasereturn"
            cmd_purchasereturn.Connection = connect
            dr_purchasereturn = cmd_purchasereturn.ExecuteReader
            If dr_purchasereturn.FieldCount > 0 Then

                Dim str As String
                For i As Integer = 0 To dr_purchasereturn.FieldCount - 1
                    str = dr_purchasereturn.GetName(i)
                    If str = "HSNCode" Then
                        chk_purchasereturn = False
                    End If
                Next
            End If
            dr_purchasereturn.Dispose()

            If chk_purchasereturn = True Then
                cmd_purchasereturnno.CommandText = "ALTER TABLE `purchasereturn` ADD `HSNCode` VARCHAR(20) NOT NULL AFTER `Group_Name`, ADD `CGST_Per` DOUBLE(10,2) NOT NULL AFTER `HSNCode`, ADD `CGST_Amt` DOUBLE(10,2) NOT NULL AFTER `CGST_Per`, ADD `SGST_Per` DOUBLE(10,2) NOT NULL AFTER `CGST_Amt`, ADD `SGST_Amt` DOUBLE(10,2) NOT NULL AFTER `SGST_Per`, ADD `IGST_Per` DOUBLE(10,2) NOT NULL AFTER `SGST_Amt`, ADD `IGST_Amt` DOUBLE(10,2) NOT NULL AFTER `IGST_Per`;"
                cmd_purchasereturnno.Connection = connect
                cmd_purchasereturnno.ExecuteNonQuery()
            End If

            cmd_salesinvoice.CommandText = "select * FROM salesinvoice"
            cmd_salesinvoice.Connection = connect
            dr_salesinvoice = cmd_salesinvoice.ExecuteReader
            If dr_salesinvoice.FieldCount > 0 Then

                Dim str As String
                For i As Integer = 0 To dr_salesinvoice.FieldCount - 1
                    str = dr_salesinvoice.GetName(i)
                    If str = "HSNCode" Then
                        chk_salesinvoice = False
                    End If
                Next
            End If
            dr_salesinvoice.Dispose()

            If chk_salesinvoice = True Then
                ' Sales invoices place the columns after Bill_Time, so U22240 must have run before
                ' this.
                cmd_salesinvoiceno.CommandText = "ALTER TABLE `salesinvoice` ADD `HSNCode` VARCHAR(20) NOT NULL AFTER `Bill_Time`, ADD `CGST_Per` DOUBLE(10,2) NOT NULL AFTER `HSNCode`, ADD `CGST_Amt` DOUBLE(10,2) NOT NULL AFTER `CGST_Per`, ADD `SGST_Per` DOUBLE(10,2) NOT NULL AFTER `CGST_Amt`, ADD `SGST_Amt` DOUBLE(10,2) NOT NULL AFTER `SGST_Per`, ADD `IGST_Per` DOUBLE(10,2) NOT NULL AFTER `SGST_Amt`, ADD `IGST_Amt` DOUBLE(10,2) NOT NULL AFTER `IGST_Per`;"
                cmd_salesinvoiceno.Connection = connect
                cmd_salesinvoiceno.ExecuteNonQuery()
            End If

            cmd_salesreturn.CommandText = "select * FROM salesreturn"
            cmd_salesreturn.Connection = connect
            dr_salesreturn = cmd_salesreturn.ExecuteReader
            If dr_salesreturn.FieldCount > 0 Then

                Dim str As String
                For i As Integer = 0 To dr_salesreturn.FieldCount - 1
                    str = dr_salesreturn.GetName(i)
                    If str = "HSNCode" Then
                        chk_salesreturn = False
                    End If
                Next
            End If
            dr_salesreturn.Dispose()

            If chk_salesreturn = True Then
                ' Sales returns place the columns after Return_Time, which also comes from U22240.
                cmd_salesreturnno.CommandText = "ALTER TABLE `salesreturn` ADD `HSNCode` VARCHAR(20) NOT NULL AFTER `Return_Time`, ADD `CGST_Per` DOUBLE(10,2) NOT NULL AFTER `HSNCode`, ADD `CGST_Amt` DOUBLE(10,2) NOT NULL AFTER `CGST_Per`, ADD `SGST_Per` DOUBLE(10,2) NOT NULL AFTER `CGST_Amt`, ADD `SGST_Amt` DOUBLE(10,2) NOT NULL AFTER `SGST_Per`, ADD `IGST_Per` DOUBLE(10,2) NOT NULL AFTER `SGST_Amt`, ADD `IGST_Amt` DOUBLE(10,2) NOT NULL AFTER `IGST_Per`;"
                cmd_salesreturnno.Connection = connect
                cmd_salesreturnno.ExecuteNonQuery()
            End If

            connect.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            connect.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Adds twenty one-character columns to setting, pc0 to pc9 and sc0 to sc9, using pc0 alone as
    ''' the marker for all of them.
    ''' </summary>
    Public Shared Sub U22300()
        Dim connect As New MySqlConnection
        Dim cmd_setting As New MySqlCommand
        Dim cmd_settingno As New MySqlCommand
        Dim cmd_settingnoo As New MySqlCommand
        Dim dr_setting As MySqlDataReader
        Dim chk_setting As Boolean = True

        Try
            connect.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString.Trim
            connect.Open()

            cmd_setting.CommandText = "select * FROM setting"
            cmd_setting.Connection = connect
            dr_setting = cmd_setting.ExecuteReader
            If dr_setting.FieldCount > 0 Then

                Dim str As String
                For i As Integer = 0 To dr_setting.FieldCount - 1
                    str = dr_setting.GetName(i)
                    If str = "pc0" Then
                        chk_setting = False
                    End If
                Next
            End If
            dr_setting.Dispose()

            If chk_setting = True Then
                ' Each column is anchored on the one added just before it in the same statement,
                ' starting after ccode. Existing setting rows receive the implicit default of a
                ' NOT NULL VARCHAR.
                cmd_settingno.CommandText = "ALTER TABLE `setting` ADD `pc0` VARCHAR(1) NOT NULL AFTER `ccode`, ADD `pc1` VARCHAR(1) NOT NULL AFTER `pc0`, ADD `pc2` VARCHAR(1) NOT NULL AFTER `pc1`, ADD `pc3` VARCHAR(1) NOT NULL AFTER `pc2`, ADD `pc4` VARCHAR(1) NOT NULL AFTER `pc3`, ADD `pc5` VARCHAR(1) NOT NULL AFTER `pc4`, ADD `pc6` VARCHAR(1) NOT NULL AFTER `pc5`, ADD `pc7` VARCHAR(1) NOT NULL AFTER `pc6`, ADD `pc8` VARCHAR(1) NOT NULL AFTER `pc7`, ADD `pc9` VARCHAR(1) NOT NULL AFTER `pc8`;"
                cmd_settingno.Connection = connect
                cmd_settingno.ExecuteNonQuery()

                ' The sc group is a separate ALTER anchored on pc9, so it depends on the statement
                ' above having succeeded. Both run only in the pass that finds pc0 missing.
                cmd_settingnoo.CommandText = "ALTER TABLE `setting` ADD `sc0` VARCHAR(1) NOT NULL AFTER `pc9`, ADD `sc1` VARCHAR(1) NOT NULL AFTER `sc0`, ADD `sc2` VARCHAR(1) NOT NULL AFTER `sc1`, ADD `sc3` VARCHAR(1) NOT NULL AFTER `sc2`, ADD `sc4` VARCHAR(1) NOT NULL AFTER `sc3`, ADD `sc5` VARCHAR(1) NOT NULL AFTER `sc4`, ADD `sc6` VARCHAR(1) NOT NULL AFTER `sc5`, ADD `sc7` VARCHAR(1) NOT NULL AFTER `sc6`, ADD `sc8` VARCHAR(1) NOT NULL AFTER `sc7`, ADD `sc9` VARCHAR(1) NOT NULL AFTER `sc8`;"
                cmd_settingnoo.Connection = connect
                cmd_settingnoo.ExecuteNonQuery()
            End If

            connect.Close()

        Catch ex As Exception
            ' As in the other steps, the error is shown and the connection is closed.
            ' UpgradeSchema has no further step after this one.
            MsgBox(ex.Message)
            connect.Close()
        End Try
    End Sub

End Class
