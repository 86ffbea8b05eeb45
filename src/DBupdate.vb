''' <summary>
''' Brings a MySQL database's tables and columns to a fixed layout in one pass over a single
''' connection kept in a module field. Upd_DB_Structre opens that connection and creates each
''' missing table with CREATE TABLE IF NOT EXISTS. It renames two older milk tables before their new
''' names are created. It then runs a long series of ALTER TABLE steps, each inside its own Try
''' whose Catch discards the error, and ends with one data update and a completion message. Tables
''' and columns that already exist make these statements do nothing or fail quietly, so the Sub can
''' run again on the same database. Order matters: many ALTERs place a column AFTER one an earlier
''' step adds, and a few steps only take effect on a later run.
''' </summary>
Module DBupdate
    ''' <summary>
    ''' Module-level, so every call shares this one field. Upd_DB_Structre puts a new connection
    ''' here on entry, builds every command against it, and closes it in its Finally.
    ''' </summary>
    Dim BimConn As MySqlConnector.MySqlConnection
    Dim BimCmd As MySqlConnector.MySqlCommand
    Dim BimRdr As MySqlConnector.MySqlDataReader

    ''' <summary>
    ''' The caller must set MuliFormNep.ConnStr to the target MySQL database first.
    ''' MuliFormNep.MainGrid must already hold the working date in cell (30, 2), which the voucherno
    ''' step reads. Any exception from Open or from a CREATE TABLE leaves the
    ''' Sub without running the ALTERs and without the completion message.
    ''' </summary>
    Sub Upd_DB_Structre()
        ' A new connection object is made on each call, so a second call never reuses the one
        ' closed at the end of the first.
        BimConn = New MySqlConnector.MySqlConnection
        BimConn.ConnectionString = MuliFormNep.ConnStr
        ' Open runs before the Try block, so the Finally below covers only what follows a
        ' successful Open.
        BimConn.Open()
        ' ErrStr starts empty and gains text only at the tblpurchase step near the end.
        Dim ErrStr As String = ""
        ' This Try has no Catch. An exception from any unguarded CREATE TABLE below leaves the Sub
        ' through the Finally, which still closes the connection, and then reaches the caller.
        Try

        ' IF NOT EXISTS turns each CREATE into a no-op when the table is already there, whatever
        ' columns it has. An older table keeps its old layout, and only the ALTER steps further
        ' down change it. A second run over the same database therefore creates nothing.
        Dim LoanIntTempStr As String = "CREATE TABLE IF NOT EXISTS milkcategory (MilkId INT NOT NULL AUTO_INCREMENT, MilkSource VARCHAR(45) NULL DEFAULT NULL, MilkRate DOUBLE NULL DEFAULT NULL, Particularz VARCHAR(45) NULL DEFAULT NULL, ProdType INT NULL DEFAULT NULL, PRIMARY KEY (MilkId));"
        Dim LoanIntTempCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
        LoanIntTempCmd.ExecuteNonQuery()

        ' tempintibt already lists Particular here. The ADD COLUMN Particular step near the end
        ' therefore fails and is swallowed on a freshly created table, and it adds the column only
        ' to an older tempintibt that lacks it.
        LoanIntTempStr = "CREATE TABLE IF NOT EXISTS tempintibt (RecNo int NOT NULL AUTO_INCREMENT, Brcode int DEFAULT NULL, TheDate varchar(10) DEFAULT NULL, DebAmtrs double DEFAULT '0', CrdAmtRs double DEFAULT '0', DebLedgCode double DEFAULT '0', CrdLedgCode double DEFAULT '0', Particular varchar(200) DEFAULT NULL, TmpAmt1 double DEFAULT '0', TmpAmt2 double DEFAULT '0', TmpAmt3 double DEFAULT '0', TmpAmt4 double DEFAULT '0', PRIMARY KEY (RecNo));"
        Dim LoanIntTempcmd1 As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
        LoanIntTempcmd1.ExecuteNonQuery()

        ' PrntTime takes CURRENT_TIMESTAMP when an insert leaves it out, so each row holds the
        ' time it was written unless the insert supplies its own value.
        LoanIntTempStr = "CREATE TABLE IF NOT EXISTS billrecpcoll (RecNo INT AUTO_INCREMENT PRIMARY KEY, BillDate VARCHAR(15), VoucherNo DOUBLE, BillNo TEXT(10), PrntDate VARCHAR(10), PrntBy VARCHAR(25), PrntNo INT, PrntTime TIMESTAMP DEFAULT CURRENT_TIMESTAMP);"
        Dim cmdBillrec As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
        cmdBillrec.ExecuteNonQuery()

        LoanIntTempStr = "CREATE TABLE IF NOT EXISTS autonarration (RecNo INT NOT NULL AUTO_INCREMENT, RowNo INT Null, ColNo INT Null, NarratText VARCHAR(95) NULL, PRIMARY KEY (RecNo));"
        Dim cmdautoNarration As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
        cmdautoNarration.ExecuteNonQuery()

        ' Each concatenated piece starts with a space, so the column clauses stay separated once
        ' the pieces are joined. Rows inserted without SmsCode, StatCode or BrCode get 1, 0 and 1
        ' from the defaults. Transformer, MeterBox, PoleNo and the other meter columns are not
        ' here; only the later ALTER on infoele adds them.
        LoanIntTempStr = "CREATE TABLE IF NOT EXISTS infoele (RecNo INT NOT NULL AUTO_INCREMENT, " &
                                                              " GrpCode INT NULL, " &
                                                              " MembIDNO DOUBLE NULL, " &
                                                              " TheDate VARCHAR(12) NULL, " &
                                                              " EleAmpre INT NULL, " &
                                                              " MandAmt DOUBLE NULL, " &
                                                              " ReadDay INT NULL, " &
                                                              " CollCode DOUBLE NULL, " &
                                                              " SmsCode INT NULL DEFAULT 1, " &
                                                              " StatCode INT NULL DEFAULT 0, " &
                                                              " BrCode INT NULL DEFAULT 1, " &
                                                              " EntryBy VARCHAR(45) NULL, " &
                                                              " ModiBy VARCHAR(45) NULL, " &
                                                              " PRIMARY KEY (RecNo));"
        Dim LoanIntTempcmd2 As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
        LoanIntTempcmd2.ExecuteNonQuery()

        LoanIntTempStr = "CREATE TABLE IF NOT EXISTS elelog (RecNo int NOT NULL AUTO_INCREMENT, TheDate varchar(12) DEFAULT NULL, MembIDNO double DEFAULT NULL, GrpCode int DEFAULT NULL, PrvUnit double DEFAULT NULL, CurUnit double DEFAULT NULL, BillNo varchar(15) DEFAULT NULL, BillAmt double DEFAULT NULL, Remarks varchar(45) DEFAULT NULL, EntryBy varchar(25) DEFAULT NULL, ModiBy varchar(25) DEFAULT NULL, BrCode int DEFAULT NULL, PRIMARY KEY (RecNo))"
        Dim LoanIntTempcmd3 As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
        LoanIntTempcmd3.ExecuteNonQuery()

        ' EleCode is NOT NULL with DEFAULT 1, so an insert that omits it stores 1 instead of
        ' failing.
        LoanIntTempStr = "CREATE TABLE IF NOT EXISTS elesetting (RecNo INT NOT NULL AUTO_INCREMENT, EleCode INT NOT NULL DEFAULT 1, EleGroup VARCHAR(45) NULL, StrtUnit INT NULL, UptoUnit INT NULL, EleRate DOUBLE NULL, MinUnit INT NULL, MinAmt DOUBLE NULL, EntryBy VARCHAR(45) NULL, ModiBy VARCHAR(45) NULL, BrCode INT NULL DEFAULT 1, PRIMARY KEY (RecNo));"
        Dim LoanIntTempcmd4 As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
        LoanIntTempcmd4.ExecuteNonQuery()

        ' The table options apply only when the table is created here. AUTO_INCREMENT=11 makes the
        ' first generated RecNo 11. An existing historysubledg keeps its own counter, engine and
        ' charset.
        LoanIntTempStr = "CREATE TABLE IF NOT EXISTS historysubledg (RecNo INT NOT NULL AUTO_INCREMENT, PrvIntRate DOUBLE NULL DEFAULT 0, CurIntRate DOUBLE NULL DEFAULT 0, AccGroup DOUBLE NULL DEFAULT 0, UpdDate VARCHAR(10) NULL DEFAULT NULL, ModiBy VARCHAR(25) NULL DEFAULT NULL, Remarks VARCHAR(45) NULL DEFAULT NULL, PRIMARY KEY (RecNo)) ENGINE=InnoDB AUTO_INCREMENT=11 DEFAULT CHARSET=utf8mb4 COLLATE=utf8mb4_unicode_ci"
        Dim subledtcmd1 As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
        subledtcmd1.ExecuteNonQuery()

        ' RecordNo is AUTO_INCREMENT but is indexed by a plain KEY, which MySQL accepts because
        ' the column leads an index. historystaff has no primary key, so several rows with the
        ' same IDNO can coexist.
        LoanIntTempStr = "CREATE TABLE IF NOT EXISTS historystaff (MembIDNO double DEFAULT '0', IDNO double NOT NULL DEFAULT '0', ShortName varchar(255) DEFAULT '-', Post varchar(50) DEFAULT '-', ApntMiti varchar(12) DEFAULT NULL, SalaryScale double DEFAULT '0', Allowance double DEFAULT '0', PFAdd double DEFAULT '0', PFCut double DEFAULT '0', GradeNo int DEFAULT NULL, GradeRate double DEFAULT '0', PANno varchar(9) DEFAULT '-', AccDate varchar(10) DEFAULT NULL, AccDateSN double DEFAULT '0', StatCode double DEFAULT '0', EntryBy varchar(45) DEFAULT '-', ModiBy varchar(45) DEFAULT '-', RecordNo int unsigned NOT NULL AUTO_INCREMENT, BrCode int DEFAULT NULL, KEY IDNO (IDNO), KEY RecordNo (RecordNo)) ENGINE=InnoDB AUTO_INCREMENT=11 DEFAULT CHARSET=utf8mb4 COLLATE=utf8mb4_unicode_ci"
        Dim staffcmd1 As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
        staffcmd1.ExecuteNonQuery()


        ' No primary key or unique index is declared, so IDNO may repeat. The UpdDate column comes
        ' only from the historyuserlist ALTER further down.
        LoanIntTempStr = "CREATE TABLE IF NOT EXISTS historyuserlist (IDNO int NOT NULL, UserName varchar(50) DEFAULT NULL, UserPword varchar(30) DEFAULT NULL, UserPwHint varchar(50) DEFAULT NULL, MembID double DEFAULT NULL, DepLevel varchar(15) DEFAULT '0', LonLevel varchar(15) DEFAULT NULL, ShrLevel varchar(15) DEFAULT NULL, RepLevel varchar(15) DEFAULT NULL, SetLevel varchar(15) DEFAULT NULL, OthLevel varchar(15) DEFAULT NULL, AdmLevel varchar(15) DEFAULT NULL, SpcLevel varchar(15) DEFAULT NULL, BrCode int DEFAULT NULL, MadeAt varchar(70) DEFAULT NULL, UpdtAt varchar(70) DEFAULT NULL, UCount int DEFAULT '0', StatCode int DEFAULT '0', AEVal int DEFAULT '0', EntryBy varchar(20) DEFAULT NULL, ModiBy varchar(20) DEFAULT NULL) ENGINE=MyISAM AUTO_INCREMENT=52 DEFAULT CHARSET=utf8mb4"
        Dim userlistcmd1 As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
        userlistcmd1.ExecuteNonQuery()

        ' historymember already has RecordNo, so both the ApproveCode statement in the loop and
        ' the UpdDate step, each placed AFTER RecordNo, can succeed on the first run against a
        ' freshly created table. AUTO_INCREMENT=6047 only sets where numbering starts when the
        ' table is created here.
        LoanIntTempStr = "CREATE TABLE IF NOT EXISTS historymember (MembIDNO double NOT NULL, MemName varchar(75) DEFAULT '-', MemEngName varchar(45) DEFAULT NULL, MemDOB varchar(10) DEFAULT '-', MemAge int DEFAULT '0', MemSex int DEFAULT '0', MemCtzNo varchar(55) DEFAULT '-', CtzDate varchar(15) DEFAULT NULL, CtzOffice varchar(55) DEFAULT '-', MemMother varchar(55) DEFAULT '-', MemFather varchar(55) DEFAULT '-', MemGFather varchar(55) DEFAULT '-', MemMarStat int DEFAULT '-1', MemSpouce varchar(55) DEFAULT '-', MemFamType int DEFAULT '-1', MemPesha int DEFAULT '-1', MemOffice varchar(55) DEFAULT '-', MemIncome int DEFAULT '-1', MemPAN int DEFAULT '0', MemSpPesha int DEFAULT '-1', MemNextName varchar(45) DEFAULT '-', MemNextRel varchar(45) DEFAULT '-', MemNextPesha int DEFAULT '-1', MemProvince varchar(25) DEFAULT '-', MemDistrict varchar(55) DEFAULT '-', MemVDCMP varchar(55) DEFAULT '-', MemWardNo int DEFAULT '0', MemTole varchar(55) DEFAULT '-', MemHouse varchar(10) DEFAULT '-', MemTAddress varchar(150) DEFAULT '-', MemPhone varchar(55) DEFAULT '-', MemMobile varchar(15) DEFAULT '0', MemEmail varchar(55) DEFAULT '-', MemResid int DEFAULT '0', MemResYear int DEFAULT '0', MemVoteNo int DEFAULT '0', MemVoteLoc varchar(45) DEFAULT '-', MemPassport varchar(15) DEFAULT '-', MemHPrf int DEFAULT '-1', MemHPName varchar(45) DEFAULT '-', MemHPRel varchar(10) DEFAULT '-', MemHPPost varchar(25) DEFAULT '-', MemGroup int DEFAULT '-1', MemJati int DEFAULT '-1', TheDate varchar(10) DEFAULT '-', TheDateSN int DEFAULT '0', BrCode int DEFAULT '0', EntryBy varchar(15) DEFAULT 'SystemAuto', ModiBy varchar(45) DEFAULT NULL, membpw tinytext, RecordNo int unsigned NOT NULL AUTO_INCREMENT, KEY RecordNo (RecordNo) ) ENGINE=InnoDB AUTO_INCREMENT=6047 DEFAULT CHARSET=utf8mb4 COLLATE=utf8mb4_unicode_ci"
        Dim membercmd1 As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
        membercmd1.ExecuteNonQuery()


        ' historyloan is created without PrintDate, so the later PrintDate step (AFTER StatCode)
        ' adds it even on a fresh database. On a fresh database, UpdDate and ApproveCode are both
        ' placed AFTER RecordNo and the ApproveCode loop runs first. The table therefore ends
        ' RecordNo, UpdDate, ApproveCode.
        LoanIntTempStr = "CREATE TABLE IF NOT EXISTS historyloan (MembIDNO double NOT NULL DEFAULT '0', AccGroup double DEFAULT '0', IDNO double NOT NULL DEFAULT '0', InvestAmt double DEFAULT NULL, PassedAmt double DEFAULT '0', LoanAims varchar(50) DEFAULT NULL, IntRate double DEFAULT NULL, Jamani double DEFAULT NULL, JamaniTwo double DEFAULT NULL, Dhito1 varchar(100) DEFAULT NULL, Dhito2 varchar(255) DEFAULT NULL, APayMID double DEFAULT NULL, APayGrp double DEFAULT NULL, APayIDNO double DEFAULT NULL, AsuliType varchar(255) DEFAULT NULL, ActvDate varchar(10) DEFAULT NULL, AccDate varchar(10) DEFAULT NULL, AccDateSN double DEFAULT NULL, InvestDate varchar(10) DEFAULT NULL, RenewDate varchar(15) DEFAULT NULL, ChuktaMiti varchar(10) DEFAULT NULL, ChuktaDSN double DEFAULT NULL, PayMethod double DEFAULT NULL, AccountNat varchar(10) DEFAULT NULL, SMSCode smallint DEFAULT NULL, SmsUpTo varchar(10) DEFAULT NULL, StaffCode double DEFAULT NULL, StatCode smallint DEFAULT NULL, EntryBy varchar(45) DEFAULT 'SystemAuto', ModiBy varchar(45) DEFAULT NULL, BrCode int DEFAULT NULL, RecordNo int unsigned NOT NULL AUTO_INCREMENT, KEY IDNO (IDNO), KEY RecordNo (RecordNo) ) ENGINE=InnoDB AUTO_INCREMENT=1930 DEFAULT CHARSET=utf8mb4"
        Dim loanCmd1 As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
        loanCmd1.ExecuteNonQuery()

        ' historyshare is created with PrintDate, which the CertNo step near the end places its
        ' new column after.
        LoanIntTempStr = "CREATE TABLE IF NOT EXISTS historyshare (MembIDNO double NOT NULL DEFAULT '0', AccGroup double DEFAULT '0', IDNO double NOT NULL DEFAULT '0', Gname varchar(50) DEFAULT '-', GRelation varchar(19) DEFAULT '-', NomiName varchar(50) DEFAULT '-', NomiRelation varchar(50) DEFAULT '-', BonCode double DEFAULT '0', BonMembID double DEFAULT '0', BonIDNO double DEFAULT '0', AccDate varchar(10) DEFAULT '-', AccDateSN double DEFAULT '0', ActvDate varchar(10) DEFAULT '-', SmsCode smallint DEFAULT '0', SmsUpTo varchar(10) DEFAULT NULL, StatCode smallint DEFAULT '0', ChekDate varchar(10) DEFAULT '-', PrintDate varchar(10) DEFAULT '-', EntryBy varchar(45) DEFAULT 'SystemAuto', ModiBy varchar(45) DEFAULT NULL, BrCode int DEFAULT NULL, RecordNo int unsigned NOT NULL AUTO_INCREMENT, KEY IDNO (IDNO), KEY BonGrpCode (BonCode), KEY RecordNo (RecordNo) ) ENGINE=InnoDB AUTO_INCREMENT=2787 DEFAULT CHARSET=utf8mb4"
        Dim shareCmd1 As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
        shareCmd1.ExecuteNonQuery()

        ' Like the other history tables above, historydeposit has RecordNo from the start, which
        ' the ApproveCode and UpdDate steps position their columns after.
        LoanIntTempStr = "CREATE TABLE IF NOT EXISTS historydeposit (MembIDNO double NOT NULL DEFAULT '0', AccGroup double DEFAULT '0', IDNO double NOT NULL DEFAULT '0', Gname varchar(50) DEFAULT '-', GRelation varchar(19) DEFAULT '-', NomiName varchar(50) DEFAULT '-', NomiRelation varchar(50) DEFAULT '-', IntRate double DEFAULT '0', AccountNat int DEFAULT '0', MinBal double DEFAULT '0', ComitRs double DEFAULT '0', ReturnDate varchar(10) DEFAULT '-', DateSN int DEFAULT '0', IntGrpCode double DEFAULT '0', IntMembID double DEFAULT '0', IntAccount double DEFAULT '0', StaffCode double DEFAULT '0', SMSCode smallint DEFAULT '0', SmsUpTo varchar(10) DEFAULT NULL, StatCode smallint DEFAULT '0', ActvDate varchar(10) DEFAULT '-', AccDate varchar(10) DEFAULT '-', AccDateSN int DEFAULT '0', ChekDate varchar(10) DEFAULT '-', PrintDate varchar(10) DEFAULT '-', EntryBy varchar(45) DEFAULT 'SystemAuto', ModiBy varchar(45) DEFAULT NULL, BrCode int DEFAULT NULL, RecordNo int unsigned NOT NULL AUTO_INCREMENT, KEY IDNO (IDNO), KEY IntGrpCode (IntGrpCode), KEY RecordNo (RecordNo) ) ENGINE=InnoDB AUTO_INCREMENT=4531 DEFAULT CHARSET=utf8mb4"
        Dim depositCmd1 As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
        depositCmd1.ExecuteNonQuery()

        ' Collation is set per text column as well as for the table; both take effect only when
        ' the table is created by this statement.
        LoanIntTempStr = "CREATE TABLE IF NOT EXISTS querylog (QSN int NOT NULL AUTO_INCREMENT, ComandText longtext COLLATE utf8mb4_unicode_ci, TheDate varchar(15) COLLATE utf8mb4_unicode_ci DEFAULT NULL, FireBy varchar(45) COLLATE utf8mb4_unicode_ci DEFAULT NULL, IPAddress varchar(45) COLLATE utf8mb4_unicode_ci DEFAULT NULL, SQLCode int DEFAULT NULL, PRIMARY KEY (QSN)) ENGINE=InnoDB AUTO_INCREMENT=246 DEFAULT CHARSET=utf8mb4 COLLATE=utf8mb4_unicode_ci"
        Dim querylogCmd1 As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
        querylogCmd1.ExecuteNonQuery()

        ' The renames come before the milkproduct and milkmarket CREATEs. If the CREATEs ran
        ' first, the new names would already exist, the renames would fail, and the old rows would
        ' stay in milklog and marketlog. The empty Catch covers a database without milklog, or one
        ' where the renames were done on an earlier run.
        Try
            ' Both statements share one command. An error from the first makes ExecuteNonQuery
            ' throw and jumps to the Catch, so marketlog is renamed only when the milklog rename
            ' raised no error.
            LoanIntTempStr = "RENAME TABLE milklog TO milkproduct; " &
                "RENAME TABLE marketlog TO milkmarket;"
            Dim milkCmd1 As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            milkCmd1.ExecuteNonQuery()
        Catch ex As Exception

        End Try

        ' After a successful rename, milkproduct already exists and this statement does nothing,
        ' so the renamed table keeps its old columns. Only a database that had no milklog gets
        ' this layout.
        LoanIntTempStr = "CREATE TABLE IF NOT EXISTS milkproduct (RecNo int NOT NULL AUTO_INCREMENT, " &
                                                       " TheDate varchar(12) DEFAULT NULL, " &
                                                       " ItemCode int DEFAULT NULL, " &
                                                       " MfgQty double DEFAULT NULL, " &
                                                       " ExpQty double DEFAULT NULL, " &
                                                       " ReUseQty double DEFAULT NULL, " &
                                                       " LossQty double DEFAULT NULL, " &
                                                       " AddQty double DEFAULT NULL, " &
                                                       " Remarks varchar(45) DEFAULT NULL, " &
                                                       " BrCode int DEFAULT NULL, " &
                                                       " EntryBy varchar(25) DEFAULT NULL, " &
                                                       " PRIMARY KEY (RecNo)) " &
                                                       "ENGINE=InnoDB DEFAULT CHARSET=utf8mb4 COLLATE=utf8mb4_unicode_ci"
        Dim milkprodCmd1 As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
        milkprodCmd1.ExecuteNonQuery()

        ' As with milkproduct, a marketlog renamed just above takes precedence, and this
        ' definition applies only when neither table existed.
        LoanIntTempStr = "CREATE TABLE IF NOT EXISTS milkmarket (RecNo int NOT NULL AUTO_INCREMENT, TheDate varchar(12) COLLATE utf8mb4_unicode_ci DEFAULT NULL, ItemCode int DEFAULT NULL, GivenQty double DEFAULT NULL, ExpQty double DEFAULT NULL, LossQty double DEFAULT NULL, ReturnQty double DEFAULT NULL, BakiQty double DEFAULT NULL, UthekoQty double DEFAULT NULL, SaleQty double DEFAULT NULL, RateAmt double DEFAULT NULL, TotAmt double DEFAULT NULL, CollCode double DEFAULT NULL, BrCode int DEFAULT NULL, EntryBy varchar(45) COLLATE utf8mb4_unicode_ci DEFAULT NULL, PRIMARY KEY (RecNo)) ENGINE=InnoDB AUTO_INCREMENT=10 DEFAULT CHARSET=utf8mb4 COLLATE=utf8mb4_unicode_ci"
        Dim milkmktCmd1 As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
        milkmktCmd1.ExecuteNonQuery()

        ' dividend has no primary key, and RecNo has no AUTO_INCREMENT, so each insert must set
        ' RecNo itself. DivType is already in this definition, so the later ADD COLUMN DivType
        ' changes only an older dividend table; on a new one it fails as a duplicate and is
        ' swallowed.
        LoanIntTempStr = "CREATE TABLE IF NOT EXISTS dividend (RecNo int(11) NOT NULL, MembIDNO double DEFAULT NULL, AccGroup double DEFAULT NULL, IDNO double DEFAULT NULL, MemName varchar(95) DEFAULT NULL, SavInt double DEFAULT 0, LonInt double DEFAULT 0, ShareAmt double DEFAULT NULL, BonAmt double DEFAULT NULL, TaxAmt double DEFAULT NULL, DayCnt int(11) DEFAULT NULL, BonMembID double DEFAULT NULL, BonCode double DEFAULT NULL, BonIDNo double DEFAULT NULL, PostCode int(11) DEFAULT NULL, DivType int(11) DEFAULT 0, Remarks varchar(45) DEFAULT NULL) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4 COLLATE=utf8mb4_unicode_ci"
        Dim dividendCmd1 As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
        dividendCmd1.ExecuteNonQuery()

        LoanIntTempStr = "CREATE TABLE IF NOT EXISTS intreceivable (RecNo int NOT NULL AUTO_INCREMENT, TheDate varchar(12) CHARACTER SET utf8mb4 COLLATE utf8mb4_unicode_ci DEFAULT NULL, MembIDNO double DEFAULT NULL, AccGroup double DEFAULT NULL, IDNO double DEFAULT NULL, IntAmt double DEFAULT NULL, PnlInt double DEFAULT NULL, PnlPrn double DEFAULT NULL, Remarks varchar(45) CHARACTER SET utf8mb4 COLLATE utf8mb4_unicode_ci DEFAULT NULL, PRIMARY KEY (RecNo)) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4 COLLATE=utf8mb4_unicode_ci"
        Dim intrcvbleCmd1 As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
        intrcvbleCmd1.ExecuteNonQuery()

        LoanIntTempStr = "CREATE TABLE IF NOT EXISTS pycy (RecNo int NOT NULL AUTO_INCREMENT, LedgCode double DEFAULT NULL, PyDrAmt double DEFAULT NULL, PyCrAmt double DEFAULT NULL, PyBalAmt double DEFAULT NULL, CyDrAmt double DEFAULT NULL, CyCrAmt double DEFAULT NULL, CyBalAmt double DEFAULT NULL, BrCode int DEFAULT NULL, PRIMARY KEY (RecNo)) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4 COLLATE=utf8mb4_unicode_ci"
        Dim pycyCmd1 As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
        pycyCmd1.ExecuteNonQuery()

        ' RecNo is a primary key without AUTO_INCREMENT, so each insert must supply a RecNo not
        ' yet used, or MySQL raises a duplicate-key error. The same holds below for infojamani,
        ' infonotes, infosamiti, milkcoll and paybackfail, for milkdipoz on DipoID, and for
        ' stockbalance on TransCode.
        LoanIntTempStr = "CREATE TABLE IF NOT EXISTS auditreport (RecNo INTEGER PRIMARY KEY NOT NULL, DebLedgCode DOUBLE, CrdLedgCode DOUBLE, DebAmtRs DOUBLE, CrdAmtRs DOUBLE, BrCode INTEGER)"
        Dim cmd33 As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
        cmd33.ExecuteNonQuery()

        ' IntAmtRs defaults to 0 while the other amounts default to NULL. A row inserted without
        ' amounts therefore reads 0 in IntAmtRs but NULL in BalAmtRs.
        LoanIntTempStr = "CREATE TABLE IF NOT EXISTS depintpost (RecNo int NOT NULL AUTO_INCREMENT, " &
                                                   "MembIDNO double DEFAULT NULL, " &
                                                   "AccGroup double DEFAULT NULL, " &
                                                   "IDNO double DEFAULT NULL, " &
                                                   "MemName varchar(45) DEFAULT NULL, " &
                                                   "MemAdd varchar(45) DEFAULT NULL, " &
                                                   "MemMobile varchar(15) DEFAULT NULL, " &
                                                   "BalAmtRs double DEFAULT NULL, " &
                                                   "IntRate double DEFAULT NULL, " &
                                                   "IntAmtRs double DEFAULT 0, " &
                                                   "IntDays int DEFAULT NULL, " &
                                                   "MexSex int DEFAULT NULL, " &
                                                   "NomMIDNO double DEFAULT NULL, " &
                                                   "NomGrp double DEFAULT NULL, " &
                                                   "NomIDNO double DEFAULT NULL, " &
                                                   "BrCode int DEFAULT NULL, " &
                                                   "PostCode int DEFAULT NULL, " &
                                                   "PRIMARY KEY (RecNo)) " &
                                                   "ENGINE=InnoDB DEFAULT CHARSET=utf8mb4 COLLATE=utf8mb4_unicode_ci"
        Dim Cmdxx As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
        Cmdxx.ExecuteNonQuery()

        ' balamtlist starts with seven columns and no key; later steps append to it. On a fresh
        ' database the final order is MembIDNO, AccGroup, IDNO, OpnDeb, OpnCrd, CurDeb, CurCrd,
        ' BrCode, RegInt, PrvInt, PnlAmt, PostInt, PrvDeb, PrvCrd, IsCrd, TmpCrd, TmpDeb. The four
        ' Opn/Cur columns also get a default of 0 from the CHANGE COLUMN clauses.
        LoanIntTempStr = "CREATE TABLE IF NOT EXISTS balamtlist (MembIDNO DOUBLE, AccGroup DOUBLE, IDNO DOUBLE, OpnDeb DOUBLE, OpnCrd DOUBLE, CurDeb DOUBLE, CurCrd DOUBLE)"
        Dim Cmdxx1 As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
        Cmdxx1.ExecuteNonQuery()

        LoanIntTempStr = "CREATE TABLE IF NOT EXISTS bankint (BankCode DOUBLE, TheDate VARCHAR(15) COLLATE 'utf8mb4_unicode_ci', IntRate DOUBLE)"
        Dim Cmdxx2 As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
        Cmdxx2.ExecuteNonQuery()

        LoanIntTempStr = "CREATE TABLE IF NOT EXISTS branchconsi (TransCode DOUBLE, TheDate VARCHAR(15) COLLATE 'utf8mb4_unicode_ci', VoucherNo DOUBLE, DebAmtRs DOUBLE, CrdAmtRs DOUBLE, LedgerNo INTEGER, BrCode INTEGER)"
        Dim Cmdxx3 As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
        Cmdxx3.ExecuteNonQuery()

        LoanIntTempStr = "CREATE TABLE IF NOT EXISTS infojamani (RecNo INTEGER PRIMARY KEY NOT NULL, MembIDNO DOUBLE, JamMIDNo DOUBLE, AccGroup DOUBLE, IDNO DOUBLE, JamNotes VARCHAR(75) COLLATE 'utf8mb4_unicode_ci')"
        Dim Cmdxx4 As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
        Cmdxx4.ExecuteNonQuery()

        ' RecordNo is NOT NULL here but has neither AUTO_INCREMENT nor a key. MilkType, CollCode
        ' and ReadDate are not in this list; the later infomilk ALTERs add them.
        LoanIntTempStr = "CREATE TABLE IF NOT EXISTS infomilk (MembIDNO DOUBLE, AccType SMALLINT, IDNO DOUBLE NOT NULL, AccDate VARCHAR(10) COLLATE 'utf8mb4_unicode_ci', FatRate DOUBLE, SnfRate DOUBLE, TsRate DOUBLE, ChilRate DOUBLE, TranRate DOUBLE, ActvDate VARCHAR(10) COLLATE 'utf8mb4_unicode_ci', SmsCode SMALLINT, SmsUpTo VARCHAR(10) COLLATE 'utf8mb4_unicode_ci', StatCode SMALLINT, CommitLtr DOUBLE, AppPW VARCHAR(10) COLLATE 'utf8mb4_unicode_ci', EntryBy VARCHAR(45) COLLATE 'utf8mb4_unicode_ci', ModiBy VARCHAR(45) COLLATE 'utf8mb4_unicode_ci', BrCode INTEGER, RecordNo INTEGER NOT NULL)"
        Dim Cmdxx5 As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
        Cmdxx5.ExecuteNonQuery()

        LoanIntTempStr = "CREATE TABLE IF NOT EXISTS infonotes (RecNo INTEGER PRIMARY KEY NOT NULL, MembIDNO DOUBLE, AccGroup DOUBLE, IDNO DOUBLE, AccNotes TEXT COLLATE 'utf8mb4_unicode_ci')"
        Dim Cmdxx6 As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
        Cmdxx6.ExecuteNonQuery()

        ' MembIDNO is NOT NULL but not a key, so one member can have more than one row. Photo and
        ' signature use MEDIUMBLOB, while the card image uses the smaller BLOB.
        LoanIntTempStr = "CREATE TABLE IF NOT EXISTS infophoto (MembIDNO DOUBLE NOT NULL, PhotoIMG MEDIUMBLOB, SignIMG MEDIUMBLOB, CardIMG BLOB, Remarks VARCHAR(255) COLLATE 'utf8mb4_unicode_ci')"
        Dim Cmdxx7 As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
        Cmdxx7.ExecuteNonQuery()

        LoanIntTempStr = "CREATE TABLE IF NOT EXISTS infosamiti (RecNo INTEGER PRIMARY KEY NOT NULL, ComType INTEGER, ComPost VARCHAR(45) COLLATE 'utf8mb4_unicode_ci', PostSN INTEGER, MembIDNO DOUBLE, MitiFrom VARCHAR(12) COLLATE 'utf8mb4_unicode_ci', MitiUpto VARCHAR(12) COLLATE 'utf8mb4_unicode_ci', StatCode VARCHAR(45) COLLATE 'utf8mb4_unicode_ci', BrCode INTEGER)"
        Dim Cmdxx8 As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
        Cmdxx8.ExecuteNonQuery()

        LoanIntTempStr = "CREATE TABLE IF NOT EXISTS loanlist (MembIDNO DOUBLE, AccGroup DOUBLE, IDNO DOUBLE, DueLoan DOUBLE, MatLoan DOUBLE, IntDays INTEGER, IntRegAmt DOUBLE, IntPnlAmt DOUBLE, IntPrvAmt DOUBLE)"
        Dim Cmdxx9 As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
        Cmdxx9.ExecuteNonQuery()

        ' This layout lacks AmPm, PostCode, CollTime, InType, SaleType, MilkType, IDNO and
        ' StatCode. The ALTER steps below add them in that order, and several place their column
        ' AFTER one that an earlier step added.
        LoanIntTempStr = "CREATE TABLE IF NOT EXISTS milkcoll (RecNo INTEGER PRIMARY KEY NOT NULL, MembIDNO DOUBLE, TheDate VARCHAR(10) COLLATE 'utf8mb4_unicode_ci', DateSN DOUBLE, MilkQty DOUBLE, FatRead DOUBLE, SNFRead DOUBLE, LacRead DOUBLE, FatQty DOUBLE, SNFQty DOUBLE, FATUnit DOUBLE, SNFUnit DOUBLE, FatAmt DOUBLE, SNFAmt DOUBLE, TSAmt DOUBLE, ChlAmt DOUBLE, TrnAmt DOUBLE, ExtAmt DOUBLE, MilkRate DOUBLE, VoucherNo DOUBLE, Remarks VARCHAR(45) COLLATE 'utf8mb4_unicode_ci', DipoCode INTEGER, BrCode INTEGER, EntryBy VARCHAR(25) COLLATE 'utf8mb4_unicode_ci')"
        Dim Cmdxxa As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
        Cmdxxa.ExecuteNonQuery()

        LoanIntTempStr = "CREATE TABLE IF NOT EXISTS milkdipoz (DipoID INTEGER PRIMARY KEY NOT NULL, DipoName VARCHAR(45) COLLATE 'utf8mb4_unicode_ci', DipoAdd VARCHAR(45) COLLATE 'utf8mb4_unicode_ci', Remarks VARCHAR(45) COLLATE 'utf8mb4_unicode_ci')"
        Dim Cmdxxb As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
        Cmdxxb.ExecuteNonQuery()

        LoanIntTempStr = "CREATE TABLE IF NOT EXISTS paybackfail (RecNo INTEGER PRIMARY KEY NOT NULL, TheDate VARCHAR(15) COLLATE 'utf8mb4_unicode_ci', MembIDNO DOUBLE, AccGroup DOUBLE, IDNO DOUBLE, UserName VARCHAR(45) COLLATE 'utf8mb4_unicode_ci', BrCode INTEGER, UpdCode INTEGER)"
        Dim Cmdxxc As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
        Cmdxxc.ExecuteNonQuery()

        LoanIntTempStr = "CREATE TABLE IF NOT EXISTS pearls (LedgCode DOUBLE, DebAmtRs DOUBLE, CrdAmtRs DOUBLE, GrpCode INTEGER, LedgNat INTEGER, TxtCode VARCHAR(45) COLLATE 'utf8mb4_unicode_ci')"
        Dim Cmdxxd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
        Cmdxxd.ExecuteNonQuery()

        ' The stock counts are created with no default. The stockbalance CHANGE COLUMN step later
        ' gives each a default of 0, so inserts that omit them store 0 instead of NULL.
        LoanIntTempStr = "CREATE TABLE IF NOT EXISTS stockbalance (TransCode INTEGER PRIMARY KEY NOT NULL, BillNo INTEGER, PrdCode INTEGER, TransDate VARCHAR(15) COLLATE 'utf8mb4_unicode_ci', StockPur INTEGER, StockAdd INTEGER, StockSold INTEGER, StockUsed INTEGER, StockExpend INTEGER, StockDamaged INTEGER, PurReturn INTEGER, SaleReturn INTEGER, EntryBy VARCHAR(45) COLLATE 'utf8mb4_unicode_ci', ModifyBy VARCHAR(45) COLLATE 'utf8mb4_unicode_ci', EmpCode INTEGER)"
        Dim Cmdxxe As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
        Cmdxxe.ExecuteNonQuery()

        LoanIntTempStr = "CREATE TABLE IF NOT EXISTS suspaccount (MemberID DOUBLE, AccountNo DOUBLE, AccGroup DOUBLE, Reason VARCHAR(255) COLLATE 'utf8mb4_unicode_ci')"
        Dim Cmdxxf As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
        Cmdxxf.ExecuteNonQuery()

        Try
            ' Each statement in this text runs on its own, so one that fails does not stop the
            ' ones after it. AFTER RecordNo also needs RecordNo in each table, and the info tables
            ' get RecordNo only further down in this Sub.
            LoanIntTempStr = "ALTER TABLE infodeposit 
                    ADD COLUMN ApproveCode INT NULL DEFAULT 0 AFTER RecordNo;

                    ALTER TABLE historydeposit 
                    ADD COLUMN ApproveCode INT NULL DEFAULT 0 AFTER RecordNo;

                    ALTER TABLE infoloan 
                    ADD COLUMN ApproveCode INT NULL DEFAULT 0 AFTER RecordNo;

                    ALTER TABLE historyloan 
                    ADD COLUMN ApproveCode INT NULL DEFAULT 0 AFTER RecordNo;

                    ALTER TABLE infoshare 
                    ADD COLUMN ApproveCode INT NULL DEFAULT 0 AFTER RecordNo;

                    ALTER TABLE historyshare 
                    ADD COLUMN ApproveCode INT NULL DEFAULT 0 AFTER RecordNo;

                    ALTER TABLE infostaff 
                    ADD COLUMN ApproveCode INT NULL DEFAULT 0 AFTER RecordNo;

                    ALTER TABLE historystaff 
                    ADD COLUMN ApproveCode INT NULL DEFAULT 0 AFTER RecordNo;

                    ALTER TABLE infomember 
                    ADD COLUMN ApproveCode INT NULL DEFAULT 0 AFTER RecordNo;

                    ALTER TABLE historymember 
                    ADD COLUMN ApproveCode INT NULL DEFAULT 0 AFTER RecordNo;
                    "
            ' Splitting on the semicolon gives one piece per ALTER plus a final piece holding only
            ' the whitespace after the last semicolon. The line breaks inside each piece are
            ' ordinary whitespace to MySQL.
            For Each ApproveStr As String In LoanIntTempStr.Split(";"c)
                ' A failure for one table, such as an ApproveCode already present, is swallowed
                ' here and the loop goes on. On a fresh database the five history tables created
                ' above already have RecordNo, so their five statements succeed on the first run.
                Try
                    Dim alterCmd As New MySqlConnector.MySqlCommand(ApproveStr, BimConn)
                    alterCmd.ExecuteNonQuery()
                Catch ex As Exception
                End Try
            Next
        Catch ex As Exception

        End Try

        Try
            ' Needs StatCode to exist in infostaff. The next step places its columns after
            ' InActDate, so it can succeed only once this one has.
            LoanIntTempStr = " ALTER TABLE infostaff ADD COLUMN InActDate VARCHAR(10) NULL DEFAULT NULL AFTER StatCode;"
            Dim infoStaffCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            infoStaffCmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try

        Try
            ' The seven ADD COLUMN clauses in one ALTER are applied together. If any one fails,
            ' for example because InsAdd exists from an earlier run, none of the seven is added.
            ' The AFTER chain keeps the order InActDate, InsAdd, InsCut, NLKAdd, NLKCut, GrantAdd,
            ' GrantCut, IncTax.
            LoanIntTempStr = " ALTER TABLE infostaff 
                            ADD COLUMN InsAdd DOUBLE NULL DEFAULT 0 AFTER InActDate,
                            ADD COLUMN InsCut DOUBLE NULL DEFAULT 0 AFTER InsAdd,
                            ADD COLUMN NLKAdd DOUBLE NULL DEFAULT 0 AFTER InsCut,
                            ADD COLUMN NLKCut DOUBLE NULL DEFAULT 0 AFTER NLKAdd,
                            ADD COLUMN GrantAdd DOUBLE NULL DEFAULT 0 AFTER NLKCut,
                            ADD COLUMN GrantCut DOUBLE NULL DEFAULT 0 AFTER GrantAdd,
                            ADD COLUMN IncTax DOUBLE NULL DEFAULT 0 AFTER GrantCut;"
            Dim infoStaffCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            infoStaffCmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try

        Try
            ' With no AFTER, AmPm goes to the end of milkcoll. The MilkType step further down
            ' places its column after AmPm, so it needs this one to have run first.
            LoanIntTempStr = "ALTER TABLE milkcoll ADD COLUMN AmPm INT DEFAULT 0"
            Dim milkcollCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            milkcollCmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try

        Try
            ' Rows already in companyinfo take the DEFAULT, so each one gets MaxDayPayBack 3654
            ' when the column is added.
            LoanIntTempStr = "ALTER TABLE companyinfo ADD COLUMN MaxDayPayBack DOUBLE DEFAULT 3654"
            Dim companyinfoCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            companyinfoCmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try

        Try
            ' MySQL requires an AUTO_INCREMENT column to be a key, so the primary key is added in
            ' the same statement. Rows already in templedger are numbered 1, 2, 3 and so on as the
            ' column is added. The statement fails if templedger already has a primary key or a
            ' TransCode column.
            LoanIntTempStr = "ALTER TABLE templedger ADD COLUMN TransCode INT NOT NULL AUTO_INCREMENT FIRST, ADD PRIMARY KEY (TransCode)"
            Dim templedgerCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            templedgerCmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try

        Try
            ' Appended at the end of balamtlist, so BrCode sits before RegInt, PrvInt and PnlAmt,
            ' which a later step also appends.
            LoanIntTempStr = "ALTER TABLE balamtlist ADD COLUMN BrCode INT Null"
            Dim templedgerCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            templedgerCmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try


        Try
            ' Both statements share one command. If the ALTER raises an error, for example because
            ' TheDate already exists, ExecuteNonQuery throws and the Catch takes it. MySQL does
            ' not run the rest of a multi-statement batch after an error, so on reruns the stored
            ' dates are left as they are.
            LoanIntTempStr = "ALTER TABLE voucherno ADD COLUMN  TheDate  VARCHAR(10) NULL AFTER  DayOpen ; Update voucherno set TheDate=@TheDate"
            Dim templedgerCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            ' The value is bound as a parameter rather than joined into the SQL text. The UPDATE
            ' has no WHERE, so every voucherno row gets the same string: three rows all receive
            ' the one date shown in that cell.
            templedgerCmd.Parameters.AddWithValue("@TheDate", MuliFormNep.MainGrid.Cell(30, 2).Text)
            templedgerCmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try

        Try
            ' AFTER BrCode relies on BrCode from the milkcoll CREATE. The later MilkType step
            ' moves BrCode, but PostCode keeps the place it gets here.
            LoanIntTempStr = "ALTER TABLE milkcoll ADD COLUMN PostCode INT DEFAULT 0 AFTER BrCode;"
            Dim templedgerCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            templedgerCmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try

        Try
            ' Existing infoloan rows take '-' in PrintDate from the DEFAULT.
            LoanIntTempStr = "ALTER TABLE infoloan ADD COLUMN PrintDate VARCHAR(10) NULL DEFAULT '-' AFTER StatCode;"
            Dim templedgerCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            templedgerCmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try

        Try
            ' historyloan as created above has StatCode but no PrintDate, so this succeeds on a
            ' fresh database and raises a swallowed duplicate-column error on reruns.
            LoanIntTempStr = "ALTER TABLE historyloan ADD COLUMN PrintDate VARCHAR(10) NULL DEFAULT '-' AFTER StatCode;"
            Dim templedgerCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            templedgerCmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try

        Try
            ' All eight columns are added in one statement, so a single clause that fails, such as
            ' a column already present, leaves every one of them out. The chain starts AFTER
            ' ReadDay, which infoele has from its CREATE.
            LoanIntTempStr = "ALTER TABLE infoele ADD COLUMN Transformer VARCHAR(15) NULL AFTER ReadDay, ADD COLUMN MeterBox VARCHAR(15) NULL AFTER Transformer, ADD COLUMN PoleNo VARCHAR(15) NULL AFTER MeterBox, ADD COLUMN PoleDist double NULL AFTER PoleNo, ADD COLUMN PhaseType INT NULL AFTER PoleDist, ADD COLUMN AllowedCap DOUBLE NULL AFTER PhaseType,  ADD COLUMN JadanWire INT NULL AFTER PhaseType, ADD COLUMN ReJoinFee DOUBLE NULL AFTER JadanWire;"
            Dim intinfoEleCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            intinfoEleCmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try

        Try
            ' No AFTER, so ModiBy is appended after AccNotes, the last column infonotes is created
            ' with.
            LoanIntTempStr = "alter table infonotes add column ModiBy VarChar(25);"
            Dim intinfoEleCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            intinfoEleCmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try

        Try
            ' Appended to templedger after its existing columns, including TransCode if the
            ' earlier step added it.
            LoanIntTempStr = "alter table templedger add column HwIP VarChar(45);"
            Dim intinfoEleCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            intinfoEleCmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try

        Try
            ' Needs intdeposit and its TheNepDate column to exist already; intdeposit is not among
            ' the tables this Sub creates.
            LoanIntTempStr = "ALTER TABLE intdeposit ADD COLUMN BrCode INT NULL AFTER TheNepDate;"
            Dim intLoantempCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            intLoantempCmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try

        Try
            LoanIntTempStr = "ALTER TABLE  minbal ADD COLUMN  BrCode  INT NULL DEFAULT NULL AFTER  IntAmt ;"
            Dim intLoantempCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            intLoantempCmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try


        Try
            ' Placed AFTER RecordNo like ApproveCode. Because the ApproveCode loop ran earlier,
            ' UpdDate lands between RecordNo and ApproveCode.
            LoanIntTempStr = "ALTER TABLE historyloan ADD COLUMN UpdDate VARCHAR(10) NULL DEFAULT NULL AFTER RecordNo;"
            Dim intLoantempCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            intLoantempCmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try

        Try
            ' Same placement as in historyloan: UpdDate ends up between RecordNo and the
            ' ApproveCode added by the loop.
            LoanIntTempStr = "ALTER TABLE historymember ADD COLUMN UpdDate VARCHAR(10) NULL DEFAULT NULL AFTER RecordNo;"
            Dim intLoantempCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            intLoantempCmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try


        Try
            LoanIntTempStr = "ALTER TABLE historyshare ADD COLUMN UpdDate VARCHAR(10) NULL DEFAULT NULL AFTER RecordNo;"
            Dim intLoantempCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            intLoantempCmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try


        Try
            LoanIntTempStr = "ALTER TABLE historydeposit ADD COLUMN UpdDate VARCHAR(10) NULL DEFAULT NULL AFTER RecordNo;"
            Dim intLoantempCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            intLoantempCmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try

        Try
            ' BrCode is the last column historystaff is created with. With ApproveCode already
            ' added AFTER RecordNo, a fresh table ends ModiBy, RecordNo, ApproveCode, BrCode,
            ' UpdDate.
            LoanIntTempStr = "ALTER TABLE historystaff ADD COLUMN UpdDate VARCHAR(10) NULL DEFAULT NULL AFTER BrCode;"
            Dim intLoantempCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            intLoantempCmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try

        Try
            ' With no AFTER, RegInt, PrvInt and PnlAmt go to the end of balamtlist. The PostInt
            ' step below can succeed only once PnlAmt exists.
            LoanIntTempStr = "ALTER TABLE balamtlist ADD COLUMN RegInt Double Default 0, ADD COLUMN PrvInt Double Default 0, ADD COLUMN PnlAmt Double Default 0;"
            Dim intloanCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            intloanCmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try

        Try
            ' One ALTER with several clauses is applied whole or not at all. PostInt is placed
            ' AFTER PnlAmt, which the step before this one adds. On a balamtlist without PnlAmt
            ' this whole statement fails, including the CHANGE COLUMN defaults.
            LoanIntTempStr = "ALTER TABLE balamtlist ADD COLUMN PostInt DOUBLE NULL DEFAULT 0 AFTER PnlAmt, ADD COLUMN PrvDeb DOUBLE NULL DEFAULT 0 AFTER PostInt, ADD COLUMN PrvCrd DOUBLE NULL DEFAULT 0 AFTER PrvDeb, ADD COLUMN IsCrd DOUBLE NULL DEFAULT 0 AFTER PrvCrd, ADD COLUMN TmpCrd DOUBLE NULL DEFAULT 0 AFTER IsCrd, ADD COLUMN TmpDeb DOUBLE NULL DEFAULT 0 AFTER TmpCrd, CHANGE COLUMN OpnDeb OpnDeb DOUBLE NULL DEFAULT 0 , CHANGE COLUMN OpnCrd OpnCrd DOUBLE NULL DEFAULT 0 , CHANGE COLUMN CurDeb CurDeb DOUBLE NULL DEFAULT 0 , CHANGE COLUMN CurCrd CurCrd DOUBLE NULL DEFAULT 0 ;"
            Dim intloanCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            intloanCmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try

        Try
            ' Existing infostaff rows get '-' in ModiBy. The column needs EntryBy to exist for the
            ' AFTER to work.
            LoanIntTempStr = "ALTER TABLE infostaff ADD COLUMN ModiBy VARCHAR(20) NULL DEFAULT '-' AFTER EntryBy;"
            Dim intloanCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            intloanCmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try

        Try
            ' Appended at the end of userlist; every existing row gets AEVal 0.
            LoanIntTempStr = "ALTER TABLE userlist ADD COLUMN AEVal INT NULL DEFAULT 0;"
            Dim intloanCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            intloanCmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try

        Try
            ' AFTER AEVal needs AEVal, which the step before this one adds.
            LoanIntTempStr = "ALTER TABLE userlist ADD COLUMN EntryBy VARCHAR(20) NULL DEFAULT NULL AFTER AEVal, ADD COLUMN ModiBy VARCHAR(20) NULL DEFAULT NULL AFTER EntryBy;"
            Dim uCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            uCmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try


        Try
            ' ModiBy is the last column historyuserlist is created with, so on a table made above
            ' UpdDate lands at the end.
            LoanIntTempStr = "ALTER TABLE historyuserlist ADD COLUMN UpdDate VARCHAR(10) NULL DEFAULT NULL AFTER ModiBy;"
            Dim huCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            huCmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try

        Try
            ' MySQL stores the quoted default '0' as the number 0 in this DOUBLE column, so
            ' existing subledgers rows read 0 in Disc.
            LoanIntTempStr = "ALTER TABLE subledgers ADD COLUMN Disc DOUBLE NULL DEFAULT '0' AFTER LedgName;"
            Dim huCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            huCmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try

        Try
            ' If infomember already has MemTAddress, the duplicate-column error is swallowed and
            ' the existing column keeps its width. historymember, created above, declares the same
            ' column as VARCHAR(150).
            LoanIntTempStr = "ALTER TABLE infomember ADD COLUMN MemTAddress VARCHAR(255) NULL DEFAULT '-' AFTER MemHouse;"
            Dim huCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            huCmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try

        Try
            LoanIntTempStr = "ALTER TABLE balamtlist, CHANGE COLUMN OpnDeb OpnDeb DOUBLE NULL DEFAULT 0, CHANGE COLUMN OpnCrd OpnCrd DOUBLE NULL DEFAULT 0, CHANGE COLUMN CurDeb CurDeb DOUBLE NULL DEFAULT 0, CHANGE COLUMN CurCrd CurCrd DOUBLE NULL DEFAULT 0;"
            Dim intloanCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            intloanCmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try


        Try
            ' Only an older dividend table without DivType gains it here. Its existing rows get 0
            ' from the quoted default.
            LoanIntTempStr = "Alter Table dividend ADD COLUMN DivType int DEFAULT '0';"
            Dim intloanCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            intloanCmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try


        Try
            LoanIntTempStr = "ALTER TABLE milkcoll ADD COLUMN CollTime INT NOT NULL AFTER MilkRate;"
            Dim intloanCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            intloanCmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try

        Try
            ' NOT NULL DEFAULT 0 gives every existing userlist row StatCode 0.
            LoanIntTempStr = "ALTER TABLE userlist ADD COLUMN StatCode INT NOT NULL DEFAULT 0;"
            Dim intloanCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            intloanCmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try

        Try
            ' The DROP and ADD clauses are applied together. Once MonthNo and YearNo are gone, a
            ' rerun fails on the DROP and adds nothing, so the table stays as the first successful
            ' run left it. Values held in the dropped columns go with them. ExpLoan is placed
            ' after MaxLmtz, so that column must exist.
            LoanIntTempStr = "ALTER TABLE intloantemp DROP COLUMN MonthNo, DROP COLUMN YearNo, ADD COLUMN ExpLoan DOUBLE NULL DEFAULT 0 AFTER MaxLmtz, ADD COLUMN ExpDays INT NULL DEFAULT 0 AFTER ExpLoan;"
            Dim intloanCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            intloanCmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try

        Try
            ' Same pattern for intloan: DayNo, MonthNo and YearNo are dropped, ExpLoan goes after
            ' TheNepDate and ExpDays after ExpLoan. After the first success, every rerun fails on
            ' the DROP.
            LoanIntTempStr = "ALTER TABLE intloan DROP COLUMN DayNo, DROP COLUMN MonthNo, DROP COLUMN YearNo, ADD COLUMN ExpLoan DOUBLE NULL DEFAULT 0 AFTER TheNepDate, ADD COLUMN ExpDays INT NULL DEFAULT 0 AFTER ExpLoan;"
            Dim intloanCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            intloanCmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try

        Try
            LoanIntTempStr = "ALTER TABLE membstmt ADD COLUMN MatDays INT NULL AFTER BalAmt;"
            Dim intloanCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            intloanCmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try

        Try
            ' InType goes after DipoCode and SaleType right after InType in one statement, so both
            ' are added or neither is.
            LoanIntTempStr = "ALTER TABLE milkcoll ADD COLUMN InType INT NULL AFTER DipoCode, ADD COLUMN SaleType INT NULL AFTER InType;"
            Dim intloanCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            intloanCmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try

        Try
            LoanIntTempStr = "ALTER TABLE productlist ADD COLUMN PrdType INT NULL AFTER PNature;"
            Dim intloanCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            intloanCmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try

        Try
            ' Both columns are added in one statement, so it needs both BigUnit and SmlUnit to
            ' exist; if either is missing, neither column is added.
            LoanIntTempStr = "ALTER TABLE productlist ADD COLUMN BUnit VARCHAR(25) NULL AFTER BigUnit, ADD COLUMN SUnit VARCHAR(25) NULL AFTER SmlUnit;"
            Dim intloanCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            intloanCmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try

        Try
            ' CollCode and ReadDate are not in the infomilk CREATE above, so on a fresh database
            ' this step adds both.
            LoanIntTempStr = "ALTER TABLE infomilk ADD COLUMN CollCode INT NULL AFTER StatCode, ADD COLUMN ReadDate VARCHAR(15) NULL AFTER ActvDate;"
            Dim intloanCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            intloanCmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try

        Try
            ' Two statements share one command. An error on tblsales, such as OutType already
            ' present, ends the batch, so tblpurchase gains InType only when the tblsales
            ' statement succeeded.
            LoanIntTempStr = "ALTER TABLE tblsales ADD COLUMN OutType INT NULL AFTER PrdRem; ALTER TABLE tblpurchase ADD COLUMN InType INT NULL AFTER PrdRem;"
            Dim intloanCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            intloanCmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try

        Try
            ' Adds a numbered key the same way as the templedger step: existing sales rows are
            ' numbered from 1. The step fails once RecNo or another primary key exists.
            LoanIntTempStr = "ALTER TABLE tblsales ADD COLUMN RecNo INT NOT NULL AUTO_INCREMENT FIRST, ADD PRIMARY KEY (RecNo)"
            Dim tblSalCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            tblSalCmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try

        Try
            LoanIntTempStr = "ALTER TABLE tblsales ADD COLUMN TaxAmt DOUBLE NULL AFTER DiscAmt"
            Dim tblSalCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            tblSalCmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try

        Try
            ' Same pattern for tblpurchase. Existing purchase rows get RecNo values 1, 2, 3 and
            ' onward in the order MySQL reads them.
            LoanIntTempStr = "ALTER TABLE tblpurchase ADD COLUMN RecNo INT NOT NULL AUTO_INCREMENT FIRST, ADD PRIMARY KEY (RecNo);"
            Dim purchaseCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            purchaseCmd.ExecuteNonQuery()
            ' Reached only when the ALTER above succeeds, since an exception jumps straight to the
            ' Catch. ErrStr then ends with a new line and the text tbl purchase.
            ErrStr += vbNewLine + "tbl purchase"
        Catch ex As Exception
        End Try

        Try
            ' Each CHANGE COLUMN keeps the name and type and only sets DEFAULT 0. Existing NULL
            ' values stay NULL, because a new default affects only later inserts.
            LoanIntTempStr = "ALTER TABLE stockbalance CHANGE COLUMN StockPur StockPur INT NULL DEFAULT 0 ,CHANGE COLUMN StockAdd StockAdd INT NULL DEFAULT 0 ,CHANGE COLUMN StockSold StockSold INT NULL DEFAULT 0 ,CHANGE COLUMN StockUsed StockUsed INT NULL DEFAULT 0 ,CHANGE COLUMN StockExpend StockExpend INT NULL DEFAULT 0 ,CHANGE COLUMN StockDamaged StockDamaged INT NULL DEFAULT 0 ,CHANGE COLUMN PurReturn PurReturn INT NULL DEFAULT 0 ,CHANGE COLUMN SaleReturn SaleReturn INT NULL DEFAULT 0 "
            Dim stockbalanceCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            stockbalanceCmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try

        '----add column
        Try
            ' From here each step adds one column with no AFTER, so it lands at the end of its
            ' table. A column that already exists raises a duplicate-column error, which the Catch
            ' discards.
            LoanIntTempStr = "ALTER TABLE companyinfo ADD COLUMN ConvCode INTEGER;"
            Dim ALCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            ALCmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try

        Try
            LoanIntTempStr = "ALTER TABLE companyinfo ADD COLUMN RegdAct VARCHAR(25) COLLATE 'utf8mb4_unicode_ci';"
            Dim ALCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            ALCmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try

        Try
            LoanIntTempStr = "ALTER TABLE companyinfo ADD COLUMN MsgCode INTEGER;"
            Dim ALCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            ALCmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try

        Try
            LoanIntTempStr = "ALTER TABLE companyinfo ADD COLUMN phploc VARCHAR(255) COLLATE 'utf8mb4_unicode_ci' NOT NULL;"
            Dim ALCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            ALCmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try

        Try
            LoanIntTempStr = "ALTER TABLE daystart ADD COLUMN BrNo1 INTEGER;"
            Dim ALCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            ALCmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try


        Try
            LoanIntTempStr = "ALTER TABLE deletedtrans ADD COLUMN TheDate VARCHAR(10) COLLATE 'utf8mb4_unicode_ci';"
            Dim ALCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            ALCmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try

        Try
            LoanIntTempStr = "ALTER TABLE deletedtrans ADD COLUMN IntMiti VARCHAR(10) COLLATE 'utf8mb4_unicode_ci';"
            Dim ALCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            ALCmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try

        Try
            LoanIntTempStr = "ALTER TABLE deletedtrans ADD COLUMN MissLoan DOUBLE;"
            Dim ALCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            ALCmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try

        Try
            LoanIntTempStr = "ALTER TABLE deletedtrans ADD COLUMN BrCode INTEGER;"
            Dim ALCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            ALCmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try

        Try
            ' TransCode is NOT NULL with no DEFAULT, so MySQL fills rows already in deletedtrans
            ' with 0 as it adds the column.
            LoanIntTempStr = "ALTER TABLE deletedtrans ADD COLUMN TransCode DOUBLE NOT NULL;"
            Dim ALCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            ALCmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try

        Try
            LoanIntTempStr = "ALTER TABLE deletedtrans ADD COLUMN UpdtDate VARCHAR(10) COLLATE 'utf8mb4_unicode_ci';"
            Dim ALCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            ALCmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try

        Try
            LoanIntTempStr = "ALTER TABLE depschedule ADD COLUMN TaxAmt DOUBLE NOT NULL;"
            Dim ALCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            ALCmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try

        Try
            LoanIntTempStr = "ALTER TABLE fixedasset ADD COLUMN BrCode INTEGER;"
            Dim ALCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            ALCmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try


        Try
            LoanIntTempStr = "ALTER TABLE infodeposit ADD COLUMN SmsUpTo VARCHAR(10);"
            Dim ALCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            ALCmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try

        Try
            LoanIntTempStr = "ALTER TABLE infodeposit ADD COLUMN BrCode INTEGER;"
            Dim ALCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            ALCmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try

        Try
            ' Existing infodeposit rows get 0 in RecordNo. Once the column exists, the infodeposit
            ' statement in the ApproveCode loop near the top succeeds on the next run.
            LoanIntTempStr = "ALTER TABLE infodeposit ADD COLUMN RecordNo INTEGER NOT NULL;"
            Dim ALCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            ALCmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try

        Try
            LoanIntTempStr = "ALTER TABLE infogroup ADD COLUMN MGID INTEGER;"
            Dim ALCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            ALCmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try

        Try
            LoanIntTempStr = "ALTER TABLE infogroup ADD COLUMN MGName VARCHAR(105);"
            Dim ALCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            ALCmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try

        Try
            LoanIntTempStr = "ALTER TABLE infogroup ADD COLUMN RecordNo INTEGER NOT NULL;"
            Dim ALCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            ALCmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try

        Try
            ' MySQL compares column names without regard to case, so an infoloan that already has
            ' InvestAmt rejects investamt as a duplicate.
            LoanIntTempStr = "ALTER TABLE infoloan ADD COLUMN investamt DOUBLE;"
            Dim ALCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            ALCmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try

        Try
            LoanIntTempStr = "ALTER TABLE infoloan ADD COLUMN SmsUpTo VARCHAR(10);"
            Dim ALCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            ALCmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try

        Try
            LoanIntTempStr = "ALTER TABLE infoloan ADD COLUMN BrCode INTEGER;"
            Dim ALCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            ALCmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try


        Try
            LoanIntTempStr = "ALTER TABLE infoloan ADD COLUMN RecordNo INTEGER NOT NULL;"
            Dim ALCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            ALCmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try

        Try
            LoanIntTempStr = "ALTER TABLE infomember ADD COLUMN CtzDate VARCHAR(15);"
            Dim ALCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            ALCmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try

        Try
            LoanIntTempStr = "ALTER TABLE infomember ADD COLUMN RecordNo INTEGER NOT NULL;"
            Dim ALCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            ALCmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try

        Try
            LoanIntTempStr = "ALTER TABLE infoshare ADD COLUMN SmsUpTo VARCHAR(10);"
            Dim ALCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            ALCmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try

        Try
            LoanIntTempStr = "ALTER TABLE infoshare ADD COLUMN BrCode INTEGER;"
            Dim ALCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            ALCmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try


        Try
            LoanIntTempStr = "ALTER TABLE infoshare ADD COLUMN RecordNo INTEGER NOT NULL;"
            Dim ALCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            ALCmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try

        Try
            LoanIntTempStr = "ALTER TABLE infostaff ADD COLUMN ApntMiti VARCHAR(12);"
            Dim ALCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            ALCmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try

        Try
            LoanIntTempStr = "ALTER TABLE infostaff ADD COLUMN BrCode INTEGER;"
            Dim ALCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            ALCmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try

        Try
            LoanIntTempStr = "ALTER TABLE infostaff ADD COLUMN GradeNo INTEGER;"
            Dim ALCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            ALCmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try

        Try
            LoanIntTempStr = "ALTER TABLE infostaff ADD COLUMN GradeRate DOUBLE;"
            Dim ALCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            ALCmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try

        Try
            ' With this step, each of the five info tables named in the ApproveCode loop (deposit,
            ' loan, share, staff, member) has had a RecordNo step.
            LoanIntTempStr = "ALTER TABLE infostaff ADD COLUMN RecordNo INTEGER NOT NULL;"
            Dim ALCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            ALCmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try

        Try
            LoanIntTempStr = "ALTER TABLE intdeposittemp ADD COLUMN IntDays INTEGER;"
            Dim ALCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            ALCmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try

        Try
            LoanIntTempStr = "ALTER TABLE intdeposittemp ADD COLUMN IntPaid DOUBLE;"
            Dim ALCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            ALCmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try

        Try
            LoanIntTempStr = "ALTER TABLE intdeposittemp ADD COLUMN TaxAmt DOUBLE;"
            Dim ALCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            ALCmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try

        Try
            LoanIntTempStr = "ALTER TABLE intloantemp ADD COLUMN DueIntz DOUBLE;"
            Dim ALCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            ALCmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try

        Try
            LoanIntTempStr = "ALTER TABLE intloantemp ADD COLUMN PntRatez DOUBLE;"
            Dim ALCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            ALCmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try

        Try
            ' The first statement adds MilkType after AmPm, then uses CHANGE COLUMN to keep BrCode
            ' and EntryBy's names and types while moving them behind MilkType. The infomilk
            ' statement shares the command, so it runs only when the milkcoll statement raised no
            ' error.
            LoanIntTempStr = "ALTER TABLE milkcoll ADD COLUMN MilkType INT NULL DEFAULT NULL AFTER AmPm, CHANGE COLUMN BrCode BrCode INT NULL DEFAULT NULL AFTER MilkType, CHANGE COLUMN EntryBy EntryBy VARCHAR(25) NULL DEFAULT NULL AFTER BrCode;
                      ALTER TABLE infomilk ADD COLUMN MilkType INT NULL DEFAULT NULL AFTER AccDate;"
            Dim ALCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            ALCmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try

        Try
            ' CertNo starts as NULL in every existing infoshare row, and a unique index allows
            ' many NULLs, so the index can be built. historyshare gets the column without the
            ' index, so repeated CertNo values are allowed there. An error in the first statement
            ' keeps the second from running.
            LoanIntTempStr = "ALTER TABLE infoshare ADD COLUMN CertNo INT NULL DEFAULT NULL AFTER PrintDate, ADD UNIQUE INDEX CertNo_UNIQUE (CertNo ASC) VISIBLE;
                      ALTER TABLE historyshare ADD COLUMN CertNo INT NULL DEFAULT NULL AFTER PrintDate;"
            Dim ALCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            ALCmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try

        Try
            ' Restating MemName as VARCHAR(75) with a NULL default raises no error when the column
            ' already has that definition, so this step has no Catch-worthy failure on reruns.
            LoanIntTempStr = "ALTER TABLE membstmt CHANGE COLUMN MemName MemName VARCHAR(75) NULL DEFAULT NULL;"
            Dim ALCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            ALCmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try

        Try
            ' Only an older tempintibt lacking Particular gains it here; on one made by the CREATE
            ' above, the duplicate error is swallowed.
            LoanIntTempStr = "ALTER TABLE tempintibt ADD COLUMN Particular VARCHAR(200) NULL DEFAULT NULL AFTER `CrdLedgCode`;"
            Dim ALCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            ALCmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try


        Try
            ' IDNO goes after MembIDNO, and StatCode after EntryBy, which the MilkType step may
            ' already have moved behind BrCode.
            LoanIntTempStr = "ALTER TABLE milkcoll ADD COLUMN IDNO DOUBLE NULL AFTER MembIDNO, ADD COLUMN StatCode INT NULL DEFAULT NULL AFTER EntryBy;"
            Dim ALCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            ALCmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try

        Try
            ' Changes data, not structure. Rows with LedgNat -1 become 0 and all other rows are
            ' untouched, so a second run finds no -1 rows and changes nothing. Example: LedgNat
            ' values -1, 0, 1 become 0, 0, 1.
            LoanIntTempStr = "Update subledgers set LedgNat=0 where LedgNat=-1;"
            Dim ALCmd As New MySqlConnector.MySqlCommand(LoanIntTempStr, BimConn)
            ALCmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try

        ' Every ALTER swallows its own errors, so this message appears even when some of them
        ' failed. It shows only that every CREATE ran without an exception.
        MsgBox("डाटावेसको संरचनात्मक सुधार गर्ने कार्य सम्पन्न भयो ।")
        Finally
            ' MsgBox is modal, so the connection stays open until the user dismisses the message.
            ' When a CREATE throws, this runs before the exception reaches the caller.
            BimConn.Close()
        End Try

    End Sub
End Module
