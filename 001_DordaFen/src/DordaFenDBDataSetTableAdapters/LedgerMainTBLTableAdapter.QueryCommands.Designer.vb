Option Strict Off
Option Explicit On

Namespace DordaFenDBDataSetTableAdapters
    
    Partial Public Class LedgerMainTBLTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(21) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT LedID, LedVoucherName, LedVoucherType, LedBranch, LedDate, LedVoucherNumbe"& _ 
                "r, LedSNo, LedLedgerName, LedDr, LedCr, LedBalance, LedNarration, LedInwords, Le"& _ 
                "dGroup, LedUnder, LedSettledAmt, LedBalanceAmt, LedStatus, LedUser, LedBank, Led"& _ 
                "ChqNo, LedChqDate, LedReconDate, LedReconStatus, LedReconDescription, LedIdendif"& _ 
                "y, Ledger2, SettledVoucher, SettledVoucherNo, LedEmployee, LedOverdueDays, LedDu"& _ 
                "eDate, DestinationBranch, SourceBranch, ProjectOrWIPRef FROM LedgerMainTBL"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT LedID, LedVoucherName, LedVoucherType, LedBranch, LedDate, LedVoucherNumbe"& _ 
                "r, LedSNo, LedLedgerName, LedDr, LedCr, LedBalance, LedNarration, LedInwords, Le"& _ 
                "dGroup, LedUnder, LedSettledAmt, LedBalanceAmt, LedStatus, LedUser, LedBank, Led"& _ 
                "ChqNo, LedChqDate, LedReconDate, LedReconStatus, LedReconDescription, LedIdendif"& _ 
                "y, Ledger2, SettledVoucher, SettledVoucherNo, LedEmployee, LedOverdueDays, LedDu"& _ 
                "eDate, DestinationBranch, SourceBranch, ProjectOrWIPRef FROM LedgerMainTBL WHERE"& _ 
                " (LedLedgerName = @LedLedgerName) AND (LedBranch = @LedBranch) AND (LedVoucherTy"& _ 
                "pe <> @LedVoucherType) AND (LedVoucherType <> @LedVoucherType2) AND (LedVoucherT"& _ 
                "ype <> @LedVoucherType3) AND (LedVoucherType <> @LedVoucherType4) AND (LedVoucher"& _ 
                "Type <> @LedVoucherType5) AND (LedStatus = @LedStatus)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedLedgerName", Global.System.Data.SqlDbType.VarChar, 250, Global.System.Data.ParameterDirection.Input, 0, 0, "LedLedgerName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedBranch", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "LedBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedVoucherType", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "LedVoucherType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedVoucherType2", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "LedVoucherType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedVoucherType3", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "LedVoucherType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedVoucherType4", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "LedVoucherType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedVoucherType5", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "LedVoucherType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedStatus", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "LedStatus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT LedID, LedVoucherName, LedVoucherType, LedBranch, LedDate, LedVoucherNumbe"& _ 
                "r, LedSNo, LedLedgerName, LedDr, LedCr, LedBalance, LedNarration, LedInwords, Le"& _ 
                "dGroup, LedUnder, LedSettledAmt, LedBalanceAmt, LedStatus, LedUser, LedBank, Led"& _ 
                "ChqNo, LedChqDate, LedReconDate, LedReconStatus, LedReconDescription, LedIdendif"& _ 
                "y, Ledger2, SettledVoucher, SettledVoucherNo, LedEmployee, LedOverdueDays, LedDu"& _ 
                "eDate, DestinationBranch, SourceBranch, ProjectOrWIPRef FROM LedgerMainTBL"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE (LedBranch "& _ 
                "= @LedBranch) AND (LedVoucherName = @LedVoucherName) AND (LedVoucherNumber = @Le"& _ 
                "dVoucherNumber)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedBranch", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "LedBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedVoucherName", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "LedVoucherName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedVoucherNumber", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "LedVoucherNumber", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT LedID, LedVoucherName, LedVoucherType, LedBranch, LedDate, LedVoucherNumbe"& _ 
                "r, LedSNo, LedLedgerName, LedDr, LedCr, LedBalance, LedNarration, LedInwords, Le"& _ 
                "dGroup, LedUnder, LedSettledAmt, LedBalanceAmt, LedStatus, LedUser, LedBank, Led"& _ 
                "ChqNo, LedChqDate, LedReconDate, LedReconStatus, LedReconDescription, LedIdendif"& _ 
                "y, Ledger2, SettledVoucher, SettledVoucherNo, LedEmployee, LedOverdueDays, LedDu"& _ 
                "eDate, DestinationBranch, SourceBranch, ProjectOrWIPRef FROM LedgerMainTBL WHERE"& _ 
                " (LedLedgerName = @LedLedgerName) AND (LedBranch = @LedBranch) AND (LedVoucherTy"& _ 
                "pe <> @LedVoucherType) AND (LedVoucherType <> @LedVoucherType2) AND (LedVoucherT"& _ 
                "ype <> @LedVoucherType3) AND (LedVoucherType <> @LedVoucherType4) AND (LedVoucher"& _ 
                "Type <> @LedVoucherType5) AND (LedVoucherType <> @LedVoucherType6) AND (LedVouche"& _ 
                "rType <> @LedVoucherType7)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedLedgerName", Global.System.Data.SqlDbType.VarChar, 250, Global.System.Data.ParameterDirection.Input, 0, 0, "LedLedgerName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedBranch", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "LedBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedVoucherType", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "LedVoucherType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedVoucherType2", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "LedVoucherType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedVoucherType3", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "LedVoucherType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedVoucherType4", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "LedVoucherType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedVoucherType5", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "LedVoucherType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedVoucherType6", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "LedVoucherType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedVoucherType7", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "LedVoucherType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT LedID, LedVoucherName, LedVoucherType, LedBranch, LedDate, LedVoucherNumbe"& _ 
                "r, LedSNo, LedLedgerName, LedDr, LedCr, LedBalance, LedNarration, LedInwords, Le"& _ 
                "dGroup, LedUnder, LedSettledAmt, LedBalanceAmt, LedStatus, LedUser, LedBank, Led"& _ 
                "ChqNo, LedChqDate, LedReconDate, LedReconStatus, LedReconDescription, LedIdendif"& _ 
                "y, Ledger2, SettledVoucher, SettledVoucherNo, LedEmployee, LedOverdueDays, LedDu"& _ 
                "eDate, DestinationBranch, SourceBranch, ProjectOrWIPRef FROM LedgerMainTBL WHERE"& _ 
                " (LedLedgerName = @LedLedgerName) AND (LedBranch = @LedBranch) AND (LedVoucherTy"& _ 
                "pe <> @LedVoucherType) AND (LedVoucherType <> @LedVoucherType2) AND (LedVoucherT"& _ 
                "ype <> @LedVoucherType3) AND (LedVoucherType <> @LedVoucherType4) AND (LedVoucher"& _ 
                "Type <> @LedVoucherType5) AND (LedStatus = @LedStatus)"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedLedgerName", Global.System.Data.SqlDbType.VarChar, 250, Global.System.Data.ParameterDirection.Input, 0, 0, "LedLedgerName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedBranch", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "LedBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedVoucherType", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "LedVoucherType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedVoucherType2", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "LedVoucherType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedVoucherType3", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "LedVoucherType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedVoucherType4", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "LedVoucherType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedVoucherType5", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "LedVoucherType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedStatus", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "LedStatus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT LedID, LedVoucherName, LedVoucherType, LedBranch, LedDate, LedVoucherNumbe"& _ 
                "r, LedSNo, LedLedgerName, LedDr, LedCr, LedBalance, LedNarration, LedInwords, Le"& _ 
                "dGroup, LedUnder, LedSettledAmt, LedBalanceAmt, LedStatus, LedUser, LedBank, Led"& _ 
                "ChqNo, LedChqDate, LedReconDate, LedReconStatus, LedReconDescription, LedIdendif"& _ 
                "y, Ledger2, SettledVoucher, SettledVoucherNo, LedEmployee, LedOverdueDays, LedDu"& _ 
                "eDate, DestinationBranch, SourceBranch, ProjectOrWIPRef FROM LedgerMainTBL WHERE"& _ 
                " (LedLedgerName = @LedLedgerName) AND (LedBranch = @LedBranch) AND (LedVoucherTy"& _ 
                "pe <> @LedVoucherType) AND (LedVoucherType <> @LedVoucherType2) AND (LedVoucherT"& _ 
                "ype <> @LedVoucherType3) AND (LedVoucherType <> @LedVoucherType4) AND (LedVoucher"& _ 
                "Type <> @LedVoucherType5) AND (LedVoucherType <> @LedVoucherType6) AND (LedVouche"& _ 
                "rType <> @LedVoucherType7) AND (LedStatus = @LedStatus)"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedLedgerName", Global.System.Data.SqlDbType.VarChar, 250, Global.System.Data.ParameterDirection.Input, 0, 0, "LedLedgerName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedBranch", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "LedBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedVoucherType", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "LedVoucherType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedVoucherType2", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "LedVoucherType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedVoucherType3", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "LedVoucherType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedVoucherType4", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "LedVoucherType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedVoucherType5", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "LedVoucherType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedVoucherType6", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "LedVoucherType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedVoucherType7", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "LedVoucherType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedStatus", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "LedStatus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "SELECT LedID, LedVoucherName, LedVoucherType, LedBranch, LedDate, LedVoucherNumbe"& _ 
                "r, LedSNo, LedLedgerName, LedDr, LedCr, LedBalance, LedNarration, LedInwords, Le"& _ 
                "dGroup, LedUnder, LedSettledAmt, LedBalanceAmt, LedStatus, LedUser, LedBank, Led"& _ 
                "ChqNo, LedChqDate, LedReconDate, LedReconStatus, LedReconDescription, LedIdendif"& _ 
                "y, Ledger2, SettledVoucher, SettledVoucherNo, LedEmployee, LedOverdueDays, LedDu"& _ 
                "eDate, DestinationBranch, SourceBranch, ProjectOrWIPRef FROM LedgerMainTBL WHERE"& _ 
                " (LedDate >= @LedDate) AND (LedDate <= @LedDate2)"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedDate", Global.System.Data.SqlDbType.[Date], 3, Global.System.Data.ParameterDirection.Input, 0, 0, "LedDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedDate2", Global.System.Data.SqlDbType.[Date], 3, Global.System.Data.ParameterDirection.Input, 0, 0, "LedDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(7).Connection = Me.Connection
            Me._commandCollection(7).CommandText = "SELECT LedID, LedVoucherName, LedVoucherType, LedBranch, LedDate, LedVoucherNumbe"& _ 
                "r, LedSNo, LedLedgerName, LedDr, LedCr, LedBalance, LedNarration, LedInwords, Le"& _ 
                "dGroup, LedUnder, LedSettledAmt, LedBalanceAmt, LedStatus, LedUser, LedBank, Led"& _ 
                "ChqNo, LedChqDate, LedReconDate, LedReconStatus, LedReconDescription, LedIdendif"& _ 
                "y, Ledger2, SettledVoucher, SettledVoucherNo, LedEmployee, LedOverdueDays, LedDu"& _ 
                "eDate, DestinationBranch, SourceBranch, ProjectOrWIPRef FROM LedgerMainTBL WHERE"& _ 
                " (LedBranch = @LedBranch) AND (LedStatus = @LedStatus) AND (LedDate >= @LedDate)"& _ 
                " AND (LedDate <= @LedDate2)"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedBranch", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "LedBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedStatus", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "LedStatus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedDate", Global.System.Data.SqlDbType.[Date], 3, Global.System.Data.ParameterDirection.Input, 0, 0, "LedDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedDate2", Global.System.Data.SqlDbType.[Date], 3, Global.System.Data.ParameterDirection.Input, 0, 0, "LedDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(8).Connection = Me.Connection
            Me._commandCollection(8).CommandText = "SELECT LedID, LedVoucherName, LedVoucherType, LedBranch, LedDate, LedVoucherNumbe"& _ 
                "r, LedSNo, LedLedgerName, LedDr, LedCr, LedBalance, LedNarration, LedInwords, Le"& _ 
                "dGroup, LedUnder, LedSettledAmt, LedBalanceAmt, LedStatus, LedUser, LedBank, Led"& _ 
                "ChqNo, LedChqDate, LedReconDate, LedReconStatus, LedReconDescription, LedIdendif"& _ 
                "y, Ledger2, SettledVoucher, SettledVoucherNo, LedEmployee, LedOverdueDays, LedDu"& _ 
                "eDate, DestinationBranch, SourceBranch, ProjectOrWIPRef FROM LedgerMainTBL WHERE"& _ 
                " (LedBranch = @LedBranch) AND (LedStatus = @LedStatus) AND (LedDueDate >= @LedDu"& _ 
                "eDate) AND (LedDueDate <= @LedDueDate2)"
            Me._commandCollection(8).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedBranch", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "LedBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedStatus", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "LedStatus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedDueDate", Global.System.Data.SqlDbType.[Date], 3, Global.System.Data.ParameterDirection.Input, 0, 0, "LedDueDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedDueDate2", Global.System.Data.SqlDbType.[Date], 3, Global.System.Data.ParameterDirection.Input, 0, 0, "LedDueDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(9) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(9).Connection = Me.Connection
            Me._commandCollection(9).CommandText = "SELECT LedID, LedVoucherName, LedVoucherType, LedBranch, LedDate, LedVoucherNumbe"& _ 
                "r, LedSNo, LedLedgerName, LedDr, LedCr, LedBalance, LedNarration, LedInwords, Le"& _ 
                "dGroup, LedUnder, LedSettledAmt, LedBalanceAmt, LedStatus, LedUser, LedBank, Led"& _ 
                "ChqNo, LedChqDate, LedReconDate, LedReconStatus, LedReconDescription, LedIdendif"& _ 
                "y, Ledger2, SettledVoucher, SettledVoucherNo, LedEmployee, LedOverdueDays, LedDu"& _ 
                "eDate, DestinationBranch, SourceBranch, ProjectOrWIPRef FROM LedgerMainTBL"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHER"& _ 
                "E (LedLedgerName = @LedLedgerName) AND (LedBranch = @LedBranch) AND (ProjectOrWI"& _ 
                "PRef = @ProjectOrWIPRef)"
            Me._commandCollection(9).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedLedgerName", Global.System.Data.SqlDbType.VarChar, 250, Global.System.Data.ParameterDirection.Input, 0, 0, "LedLedgerName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedBranch", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "LedBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjectOrWIPRef", Global.System.Data.SqlDbType.VarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjectOrWIPRef", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(10) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(10).Connection = Me.Connection
            Me._commandCollection(10).CommandText = "SELECT LedID, LedVoucherName, LedVoucherType, LedBranch, LedDate, LedVoucherNumbe"& _ 
                "r, LedSNo, LedLedgerName, LedDr, LedCr, LedBalance, LedNarration, LedInwords, Le"& _ 
                "dGroup, LedUnder, LedSettledAmt, LedBalanceAmt, LedStatus, LedUser, LedBank, Led"& _ 
                "ChqNo, LedChqDate, LedReconDate, LedReconStatus, LedReconDescription, LedIdendif"& _ 
                "y, Ledger2, SettledVoucher, SettledVoucherNo, LedEmployee, LedOverdueDays, LedDu"& _ 
                "eDate, DestinationBranch, SourceBranch, ProjectOrWIPRef FROM LedgerMainTBL WHERE"& _ 
                " (LedLedgerName = @LedLedgerName)"
            Me._commandCollection(10).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedLedgerName", Global.System.Data.SqlDbType.VarChar, 250, Global.System.Data.ParameterDirection.Input, 0, 0, "LedLedgerName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(11) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(11).Connection = Me.Connection
            Me._commandCollection(11).CommandText = "SELECT LedID, LedVoucherName, LedVoucherType, LedBranch, LedDate, LedVoucherNumbe"& _ 
                "r, LedSNo, LedLedgerName, LedDr, LedCr, LedBalance, LedNarration, LedInwords, Le"& _ 
                "dGroup, LedUnder, LedSettledAmt, LedBalanceAmt, LedStatus, LedUser, LedBank, Led"& _ 
                "ChqNo, LedChqDate, LedReconDate, LedReconStatus, LedReconDescription, LedIdendif"& _ 
                "y, Ledger2, SettledVoucher, SettledVoucherNo, LedEmployee, LedOverdueDays, LedDu"& _ 
                "eDate, DestinationBranch, SourceBranch, ProjectOrWIPRef FROM LedgerMainTBL WHERE"& _ 
                " (LedLedgerName = @LedLedgerName) AND (LedBranch = @LedBranch)"
            Me._commandCollection(11).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedLedgerName", Global.System.Data.SqlDbType.VarChar, 250, Global.System.Data.ParameterDirection.Input, 0, 0, "LedLedgerName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedBranch", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "LedBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(12) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(12).Connection = Me.Connection
            Me._commandCollection(12).CommandText = "SELECT LedID, LedVoucherName, LedVoucherType, LedBranch, LedDate, LedVoucherNumbe"& _ 
                "r, LedSNo, LedLedgerName, LedDr, LedCr, LedBalance, LedNarration, LedInwords, Le"& _ 
                "dGroup, LedUnder, LedSettledAmt, LedBalanceAmt, LedStatus, LedUser, LedBank, Led"& _ 
                "ChqNo, LedChqDate, LedReconDate, LedReconStatus, LedReconDescription, LedIdendif"& _ 
                "y, Ledger2, SettledVoucher, SettledVoucherNo, LedEmployee, LedOverdueDays, LedDu"& _ 
                "eDate, DestinationBranch, SourceBranch, ProjectOrWIPRef FROM LedgerMainTBL WHERE"& _ 
                " (LedLedgerName = @LedLedgerName) AND (LedBranch = @LedBranch) AND (LedDate >= @L"& _ 
                "edDate) AND (LedDate <= @LedDate2)"
            Me._commandCollection(12).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedLedgerName", Global.System.Data.SqlDbType.VarChar, 250, Global.System.Data.ParameterDirection.Input, 0, 0, "LedLedgerName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedBranch", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "LedBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedDate", Global.System.Data.SqlDbType.[Date], 3, Global.System.Data.ParameterDirection.Input, 0, 0, "LedDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedDate2", Global.System.Data.SqlDbType.[Date], 3, Global.System.Data.ParameterDirection.Input, 0, 0, "LedDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(13) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(13).Connection = Me.Connection
            Me._commandCollection(13).CommandText = "SELECT LedID, LedVoucherName, LedVoucherType, LedBranch, LedDate, LedVoucherNumbe"& _ 
                "r, LedSNo, LedLedgerName, LedDr, LedCr, LedBalance, LedNarration, LedInwords, Le"& _ 
                "dGroup, LedUnder, LedSettledAmt, LedBalanceAmt, LedStatus, LedUser, LedBank, Led"& _ 
                "ChqNo, LedChqDate, LedReconDate, LedReconStatus, LedReconDescription, LedIdendif"& _ 
                "y, Ledger2, SettledVoucher, SettledVoucherNo, LedEmployee, LedOverdueDays, LedDu"& _ 
                "eDate, DestinationBranch, SourceBranch, ProjectOrWIPRef FROM LedgerMainTBL WHERE"& _ 
                " (LedLedgerName = @LedLedgerName) AND (LedBranch = @LedBranch)"
            Me._commandCollection(13).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedLedgerName", Global.System.Data.SqlDbType.VarChar, 250, Global.System.Data.ParameterDirection.Input, 0, 0, "LedLedgerName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedBranch", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "LedBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(14) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(14).Connection = Me.Connection
            Me._commandCollection(14).CommandText = "SELECT LedID, LedVoucherName, LedVoucherType, LedBranch, LedDate, LedVoucherNumbe"& _ 
                "r, LedSNo, LedLedgerName, LedDr, LedCr, LedBalance, LedNarration, LedInwords, Le"& _ 
                "dGroup, LedUnder, LedSettledAmt, LedBalanceAmt, LedStatus, LedUser, LedBank, Led"& _ 
                "ChqNo, LedChqDate, LedReconDate, LedReconStatus, LedReconDescription, LedIdendif"& _ 
                "y, Ledger2, SettledVoucher, SettledVoucherNo, LedEmployee, LedOverdueDays, LedDu"& _ 
                "eDate, DestinationBranch, SourceBranch, ProjectOrWIPRef FROM LedgerMainTBL WHERE"& _ 
                " (LedLedgerName = @LedLedgerName) AND (LedBranch = @LedBranch) AND (LedStatus = @"& _ 
                "LedStatus)"
            Me._commandCollection(14).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedLedgerName", Global.System.Data.SqlDbType.VarChar, 250, Global.System.Data.ParameterDirection.Input, 0, 0, "LedLedgerName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedBranch", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "LedBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedStatus", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "LedStatus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(15) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(15).Connection = Me.Connection
            Me._commandCollection(15).CommandText = "SELECT LedID, LedVoucherName, LedVoucherType, LedBranch, LedDate, LedVoucherNumbe"& _ 
                "r, LedSNo, LedLedgerName, LedDr, LedCr, LedBalance, LedNarration, LedInwords, Le"& _ 
                "dGroup, LedUnder, LedSettledAmt, LedBalanceAmt, LedStatus, LedUser, LedBank, Led"& _ 
                "ChqNo, LedChqDate, LedReconDate, LedReconStatus, LedReconDescription, LedIdendif"& _ 
                "y, Ledger2, SettledVoucher, SettledVoucherNo, LedEmployee, LedOverdueDays, LedDu"& _ 
                "eDate, DestinationBranch, SourceBranch, ProjectOrWIPRef FROM LedgerMainTBL WHERE"& _ 
                " (LedLedgerName = @LedLedgerName) AND (LedBranch = @LedBranch) AND (LedVoucherTy"& _ 
                "pe <> @LedVoucherType) AND (LedVoucherType <> @LedVoucherType2)"
            Me._commandCollection(15).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedLedgerName", Global.System.Data.SqlDbType.VarChar, 250, Global.System.Data.ParameterDirection.Input, 0, 0, "LedLedgerName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedBranch", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "LedBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedVoucherType", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "LedVoucherType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedVoucherType2", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "LedVoucherType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(16) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(16).Connection = Me.Connection
            Me._commandCollection(16).CommandText = "SELECT LedID, LedVoucherName, LedVoucherType, LedBranch, LedDate, LedVoucherNumbe"& _ 
                "r, LedSNo, LedLedgerName, LedDr, LedCr, LedBalance, LedNarration, LedInwords, Le"& _ 
                "dGroup, LedUnder, LedSettledAmt, LedBalanceAmt, LedStatus, LedUser, LedBank, Led"& _ 
                "ChqNo, LedChqDate, LedReconDate, LedReconStatus, LedReconDescription, LedIdendif"& _ 
                "y, Ledger2, SettledVoucher, SettledVoucherNo, LedEmployee, LedOverdueDays, LedDu"& _ 
                "eDate, DestinationBranch, SourceBranch, ProjectOrWIPRef FROM LedgerMainTBL WHERE"& _ 
                " (LedLedgerName = @LedLedgerName) AND (LedBranch = @LedBranch) AND (LedVoucherTy"& _ 
                "pe <> @LedVoucherType) AND (LedVoucherType <> @LedVoucherType2) AND (LedVoucherT"& _ 
                "ype <> @LedVoucherType3)"
            Me._commandCollection(16).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedLedgerName", Global.System.Data.SqlDbType.VarChar, 250, Global.System.Data.ParameterDirection.Input, 0, 0, "LedLedgerName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedBranch", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "LedBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedVoucherType", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "LedVoucherType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedVoucherType2", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "LedVoucherType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedVoucherType3", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "LedVoucherType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(17) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(17).Connection = Me.Connection
            Me._commandCollection(17).CommandText = "SELECT LedID, LedVoucherName, LedVoucherType, LedBranch, LedDate, LedVoucherNumbe"& _ 
                "r, LedSNo, LedLedgerName, LedDr, LedCr, LedBalance, LedNarration, LedInwords, Le"& _ 
                "dGroup, LedUnder, LedSettledAmt, LedBalanceAmt, LedStatus, LedUser, LedBank, Led"& _ 
                "ChqNo, LedChqDate, LedReconDate, LedReconStatus, LedReconDescription, LedIdendif"& _ 
                "y, Ledger2, SettledVoucher, SettledVoucherNo, LedEmployee, LedOverdueDays, LedDu"& _ 
                "eDate, DestinationBranch, SourceBranch, ProjectOrWIPRef FROM LedgerMainTBL WHERE"& _ 
                " (LedLedgerName = @LedLedgerName) AND (LedDate >= @LedDate) AND (LedDate <= @Led"& _ 
                "Date2)"
            Me._commandCollection(17).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(17).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedLedgerName", Global.System.Data.SqlDbType.VarChar, 250, Global.System.Data.ParameterDirection.Input, 0, 0, "LedLedgerName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(17).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedDate", Global.System.Data.SqlDbType.[Date], 3, Global.System.Data.ParameterDirection.Input, 0, 0, "LedDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(17).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedDate2", Global.System.Data.SqlDbType.[Date], 3, Global.System.Data.ParameterDirection.Input, 0, 0, "LedDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(18) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(18).Connection = Me.Connection
            Me._commandCollection(18).CommandText = "SELECT LedID, LedVoucherName, LedVoucherType, LedBranch, LedDate, LedVoucherNumbe"& _ 
                "r, LedSNo, LedLedgerName, LedDr, LedCr, LedBalance, LedNarration, LedInwords, Le"& _ 
                "dGroup, LedUnder, LedSettledAmt, LedBalanceAmt, LedStatus, LedUser, LedBank, Led"& _ 
                "ChqNo, LedChqDate, LedReconDate, LedReconStatus, LedReconDescription, LedIdendif"& _ 
                "y, Ledger2, SettledVoucher, SettledVoucherNo, LedEmployee, LedOverdueDays, LedDu"& _ 
                "eDate, DestinationBranch, SourceBranch, ProjectOrWIPRef FROM LedgerMainTBL WHERE"& _ 
                " (LedLedgerName = @LedLedgerName) AND (LedStatus = @LedStatus)"
            Me._commandCollection(18).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(18).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedLedgerName", Global.System.Data.SqlDbType.VarChar, 250, Global.System.Data.ParameterDirection.Input, 0, 0, "LedLedgerName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(18).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedStatus", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "LedStatus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(19) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(19).Connection = Me.Connection
            Me._commandCollection(19).CommandText = "SELECT LedID, LedVoucherName, LedVoucherType, LedBranch, LedDate, LedVoucherNumbe"& _ 
                "r, LedSNo, LedLedgerName, LedDr, LedCr, LedBalance, LedNarration, LedInwords, Le"& _ 
                "dGroup, LedUnder, LedSettledAmt, LedBalanceAmt, LedStatus, LedUser, LedBank, Led"& _ 
                "ChqNo, LedChqDate, LedReconDate, LedReconStatus, LedReconDescription, LedIdendif"& _ 
                "y, Ledger2, SettledVoucher, SettledVoucherNo, LedEmployee, LedOverdueDays, LedDu"& _ 
                "eDate, DestinationBranch, SourceBranch, ProjectOrWIPRef FROM LedgerMainTBL WHERE"& _ 
                " (LedLedgerName = @LedLedgerName)"
            Me._commandCollection(19).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(19).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedLedgerName", Global.System.Data.SqlDbType.VarChar, 250, Global.System.Data.ParameterDirection.Input, 0, 0, "LedLedgerName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(20) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(20).Connection = Me.Connection
            Me._commandCollection(20).CommandText = "SELECT LedID, LedVoucherName, LedVoucherType, LedBranch, LedDate, LedVoucherNumbe"& _ 
                "r, LedSNo, LedLedgerName, LedDr, LedCr, LedBalance, LedNarration, LedInwords, Le"& _ 
                "dGroup, LedUnder, LedSettledAmt, LedBalanceAmt, LedStatus, LedUser, LedBank, Led"& _ 
                "ChqNo, LedChqDate, LedReconDate, LedReconStatus, LedReconDescription, LedIdendif"& _ 
                "y, Ledger2, SettledVoucher, SettledVoucherNo, LedEmployee, LedOverdueDays, LedDu"& _ 
                "eDate, DestinationBranch, SourceBranch, ProjectOrWIPRef FROM LedgerMainTBL WHERE"& _ 
                " (LedStatus = @LedStatus) AND (LedBranch = @LedBranch) AND (LedVoucherType = @Le"& _ 
                "dVoucherType)"
            Me._commandCollection(20).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(20).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedStatus", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "LedStatus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(20).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedBranch", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "LedBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(20).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedVoucherType", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "LedVoucherType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(21) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(21).Connection = Me.Connection
            Me._commandCollection(21).CommandText = "SELECT LedID, LedVoucherName, LedVoucherType, LedBranch, LedDate, LedVoucherNumbe"& _ 
                "r, LedSNo, LedLedgerName, LedDr, LedCr, LedBalance, LedNarration, LedInwords, Le"& _ 
                "dGroup, LedUnder, LedSettledAmt, LedBalanceAmt, LedStatus, LedUser, LedBank, Led"& _ 
                "ChqNo, LedChqDate, LedReconDate, LedReconStatus, LedReconDescription, LedIdendif"& _ 
                "y, Ledger2, SettledVoucher, SettledVoucherNo, LedEmployee, LedOverdueDays, LedDu"& _ 
                "eDate, DestinationBranch, SourceBranch, ProjectOrWIPRef FROM LedgerMainTBL WHERE"& _ 
                " (LedStatus = @LedStatus) AND (LedBranch = @LedBranch) AND (LedVoucherType = @Le"& _ 
                "dVoucherType) AND (LedDate >= @LedDate) AND (LedDate <= @LedDate2)"
            Me._commandCollection(21).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(21).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedStatus", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "LedStatus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(21).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedBranch", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "LedBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(21).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedVoucherType", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "LedVoucherType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(21).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedDate", Global.System.Data.SqlDbType.[Date], 3, Global.System.Data.ParameterDirection.Input, 0, 0, "LedDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(21).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedDate2", Global.System.Data.SqlDbType.[Date], 3, Global.System.Data.ParameterDirection.Input, 0, 0, "LedDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
    End Class
    
End Namespace
