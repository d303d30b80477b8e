Partial Public Class dsShinseikun
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Table62Row
        Inherits Global.System.Data.DataRow
        
        Public Property ConstAreaArea() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable62.ConstAreaAreaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable62.ConstAreaAreaColumn) = value
            End Set
        End Property
        
        Public Property TotalArea() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTable62.TotalAreaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable62.TotalAreaColumn) = value
            End Set
        End Property
        
        Public Property StartDateYear() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable62.StartDateYearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable62.StartDateYearColumn) = value
            End Set
        End Property
        
        Public Property StartDateMonth() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable62.StartDateMonthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable62.StartDateMonthColumn) = value
            End Set
        End Property
        
        Public Property StartDateDay() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable62.StartDateDayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable62.StartDateDayColumn) = value
            End Set
        End Property
        
        Public Property CompletDateYear() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable62.CompletDateYearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable62.CompletDateYearColumn) = value
            End Set
        End Property
        
        Public Property CompletDateMonth() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable62.CompletDateMonthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable62.CompletDateMonthColumn) = value
            End Set
        End Property
        
        Public Property CompletDateDay() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable62.CompletDateDayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable62.CompletDateDayColumn) = value
            End Set
        End Property
        
        Public Property UsePeriodYear1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable62.UsePeriodYear1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable62.UsePeriodYear1Column) = value
            End Set
        End Property
        
        Public Property UsePeriodmonth1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable62.UsePeriodmonth1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable62.UsePeriodmonth1Column) = value
            End Set
        End Property
        
        Public Property UsePeriodDay1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable62.UsePeriodDay1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable62.UsePeriodDay1Column) = value
            End Set
        End Property
        
        Public Property UsePeriodYear2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable62.UsePeriodYear2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable62.UsePeriodYear2Column) = value
            End Set
        End Property
        
        Public Property UsePeriodmonth2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable62.UsePeriodmonth2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable62.UsePeriodmonth2Column) = value
            End Set
        End Property
        
        Public Property UsePeriodDay2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable62.UsePeriodDay2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable62.UsePeriodDay2Column) = value
            End Set
        End Property
        
        Public Property BondNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable62.BondNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable62.BondNumberColumn) = value
            End Set
        End Property
        
        Public Property BondDateYear() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable62.BondDateYearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable62.BondDateYearColumn) = value
            End Set
        End Property
        
        Public Property BondDateMonth() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable62.BondDateMonthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable62.BondDateMonthColumn) = value
            End Set
        End Property
        
        Public Property BondDateDay() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable62.BondDateDayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable62.BondDateDayColumn) = value
            End Set
        End Property
        
        Public Property BonderName() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable62.BonderNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable62.BonderNameColumn) = value
            End Set
        End Property
        
        Public Property TemporaryUseNum() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable62.TemporaryUseNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable62.TemporaryUseNumColumn) = value
            End Set
        End Property
        
        Public Property TemporaryUseYear() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable62.TemporaryUseYearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable62.TemporaryUseYearColumn) = value
            End Set
        End Property
        
        Public Property TemporaryUseMonth() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable62.TemporaryUseMonthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable62.TemporaryUseMonthColumn) = value
            End Set
        End Property
        
        Public Property TemporaryUseDay() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable62.TemporaryUseDayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable62.TemporaryUseDayColumn) = value
            End Set
        End Property
        
        Public Property Note() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable62.NoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTable62.NoteColumn) = value
            End Set
        End Property
        
        Public Function IsHousingIDNull() As Boolean
            Return Me.IsNull(Me.tableTable62.HousingIDColumn)
        End Function
        
        Public Sub SetHousingIDNull()
            Me(Me.tableTable62.HousingIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsOwnerKanaNull() As Boolean
            Return Me.IsNull(Me.tableTable62.OwnerKanaColumn)
        End Function
        
        Public Sub SetOwnerKanaNull()
            Me(Me.tableTable62.OwnerKanaColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsOwnerNameNull() As Boolean
            Return Me.IsNull(Me.tableTable62.OwnerNameColumn)
        End Function
        
        Public Sub SetOwnerNameNull()
            Me(Me.tableTable62.OwnerNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsOwnerMailNull() As Boolean
            Return Me.IsNull(Me.tableTable62.OwnerMailColumn)
        End Function
        
        Public Sub SetOwnerMailNull()
            Me(Me.tableTable62.OwnerMailColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsOwnerAddress1Null() As Boolean
            Return Me.IsNull(Me.tableTable62.OwnerAddress1Column)
        End Function
        
        Public Sub SetOwnerAddress1Null()
            Me(Me.tableTable62.OwnerAddress1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsOwnerAddress2Null() As Boolean
            Return Me.IsNull(Me.tableTable62.OwnerAddress2Column)
        End Function
        
        Public Sub SetOwnerAddress2Null()
            Me(Me.tableTable62.OwnerAddress2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsOwnerTelNull() As Boolean
            Return Me.IsNull(Me.tableTable62.OwnerTelColumn)
        End Function
        
        Public Sub SetOwnerTelNull()
            Me(Me.tableTable62.OwnerTelColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsRepreQuolificationNull() As Boolean
            Return Me.IsNull(Me.tableTable62.RepreQuolificationColumn)
        End Function
        
        Public Sub SetRepreQuolificationNull()
            Me(Me.tableTable62.RepreQuolificationColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsRepreRegist1Null() As Boolean
            Return Me.IsNull(Me.tableTable62.RepreRegist1Column)
        End Function
        
        Public Sub SetRepreRegist1Null()
            Me(Me.tableTable62.RepreRegist1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsRepreNum1Null() As Boolean
            Return Me.IsNull(Me.tableTable62.RepreNum1Column)
        End Function
        
        Public Sub SetRepreNum1Null()
            Me(Me.tableTable62.RepreNum1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsRepreNameNull() As Boolean
            Return Me.IsNull(Me.tableTable62.RepreNameColumn)
        End Function
        
        Public Sub SetRepreNameNull()
            Me(Me.tableTable62.RepreNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsRepreOfficeNull() As Boolean
            Return Me.IsNull(Me.tableTable62.RepreOfficeColumn)
        End Function
        
        Public Sub SetRepreOfficeNull()
            Me(Me.tableTable62.RepreOfficeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsRepreRegist2Null() As Boolean
            Return Me.IsNull(Me.tableTable62.RepreRegist2Column)
        End Function
        
        Public Sub SetRepreRegist2Null()
            Me(Me.tableTable62.RepreRegist2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsRepreNum2Null() As Boolean
            Return Me.IsNull(Me.tableTable62.RepreNum2Column)
        End Function
        
        Public Sub SetRepreNum2Null()
            Me(Me.tableTable62.RepreNum2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsRepreOfficeNameNull() As Boolean
            Return Me.IsNull(Me.tableTable62.RepreOfficeNameColumn)
        End Function
        
        Public Sub SetRepreOfficeNameNull()
            Me(Me.tableTable62.RepreOfficeNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsRepreMailNull() As Boolean
            Return Me.IsNull(Me.tableTable62.RepreMailColumn)
        End Function
        
        Public Sub SetRepreMailNull()
            Me(Me.tableTable62.RepreMailColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsRepreAddress1Null() As Boolean
            Return Me.IsNull(Me.tableTable62.RepreAddress1Column)
        End Function
        
        Public Sub SetRepreAddress1Null()
            Me(Me.tableTable62.RepreAddress1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsRepreAddress2Null() As Boolean
            Return Me.IsNull(Me.tableTable62.RepreAddress2Column)
        End Function
        
        Public Sub SetRepreAddress2Null()
            Me(Me.tableTable62.RepreAddress2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsRepreTelNull() As Boolean
            Return Me.IsNull(Me.tableTable62.RepreTelColumn)
        End Function
        
        Public Sub SetRepreTelNull()
            Me(Me.tableTable62.RepreTelColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsAddress0101Null() As Boolean
            Return Me.IsNull(Me.tableTable62.Address0101Column)
        End Function
        
        Public Sub SetAddress0101Null()
            Me(Me.tableTable62.Address0101Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsAddress0102Null() As Boolean
            Return Me.IsNull(Me.tableTable62.Address0102Column)
        End Function
        
        Public Sub SetAddress0102Null()
            Me(Me.tableTable62.Address0102Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsInstallationKanaNull() As Boolean
            Return Me.IsNull(Me.tableTable62.InstallationKanaColumn)
        End Function
        
        Public Sub SetInstallationKanaNull()
            Me(Me.tableTable62.InstallationKanaColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsInstallationNameNull() As Boolean
            Return Me.IsNull(Me.tableTable62.InstallationNameColumn)
        End Function
        
        Public Sub SetInstallationNameNull()
            Me(Me.tableTable62.InstallationNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsAreaNull() As Boolean
            Return Me.IsNull(Me.tableTable62.AreaColumn)
        End Function
        
        Public Sub SetAreaNull()
            Me(Me.tableTable62.AreaColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsUseNull() As Boolean
            Return Me.IsNull(Me.tableTable62.UseColumn)
        End Function
        
        Public Sub SetUseNull()
            Me(Me.tableTable62.UseColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsBuildingStructure1Null() As Boolean
            Return Me.IsNull(Me.tableTable62.BuildingStructure1Column)
        End Function
        
        Public Sub SetBuildingStructure1Null()
            Me(Me.tableTable62.BuildingStructure1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsBuildingStructure2Null() As Boolean
            Return Me.IsNull(Me.tableTable62.BuildingStructure2Column)
        End Function
        
        Public Sub SetBuildingStructure2Null()
            Me(Me.tableTable62.BuildingStructure2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsBuildingLayer1Null() As Boolean
            Return Me.IsNull(Me.tableTable62.BuildingLayer1Column)
        End Function
        
        Public Sub SetBuildingLayer1Null()
            Me(Me.tableTable62.BuildingLayer1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsBuildingLayer2Null() As Boolean
            Return Me.IsNull(Me.tableTable62.BuildingLayer2Column)
        End Function
        
        Public Sub SetBuildingLayer2Null()
            Me(Me.tableTable62.BuildingLayer2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSiteAreaNull() As Boolean
            Return Me.IsNull(Me.tableTable62.SiteAreaColumn)
        End Function
        
        Public Sub SetSiteAreaNull()
            Me(Me.tableTable62.SiteAreaColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsConstAreaAreaNull() As Boolean
            Return Me.IsNull(Me.tableTable62.ConstAreaAreaColumn)
        End Function
        
        Public Sub SetConstAreaAreaNull()
            Me(Me.tableTable62.ConstAreaAreaColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsTotalAreaNull() As Boolean
            Return Me.IsNull(Me.tableTable62.TotalAreaColumn)
        End Function
        
        Public Sub SetTotalAreaNull()
            Me(Me.tableTable62.TotalAreaColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsStartDateYearNull() As Boolean
            Return Me.IsNull(Me.tableTable62.StartDateYearColumn)
        End Function
        
        Public Sub SetStartDateYearNull()
            Me(Me.tableTable62.StartDateYearColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsStartDateMonthNull() As Boolean
            Return Me.IsNull(Me.tableTable62.StartDateMonthColumn)
        End Function
        
        Public Sub SetStartDateMonthNull()
            Me(Me.tableTable62.StartDateMonthColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsStartDateDayNull() As Boolean
            Return Me.IsNull(Me.tableTable62.StartDateDayColumn)
        End Function
        
        Public Sub SetStartDateDayNull()
            Me(Me.tableTable62.StartDateDayColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsCompletDateYearNull() As Boolean
            Return Me.IsNull(Me.tableTable62.CompletDateYearColumn)
        End Function
        
        Public Sub SetCompletDateYearNull()
            Me(Me.tableTable62.CompletDateYearColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsCompletDateMonthNull() As Boolean
            Return Me.IsNull(Me.tableTable62.CompletDateMonthColumn)
        End Function
        
        Public Sub SetCompletDateMonthNull()
            Me(Me.tableTable62.CompletDateMonthColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsCompletDateDayNull() As Boolean
            Return Me.IsNull(Me.tableTable62.CompletDateDayColumn)
        End Function
        
        Public Sub SetCompletDateDayNull()
            Me(Me.tableTable62.CompletDateDayColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsUsePeriodYear1Null() As Boolean
            Return Me.IsNull(Me.tableTable62.UsePeriodYear1Column)
        End Function
        
        Public Sub SetUsePeriodYear1Null()
            Me(Me.tableTable62.UsePeriodYear1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsUsePeriodmonth1Null() As Boolean
            Return Me.IsNull(Me.tableTable62.UsePeriodmonth1Column)
        End Function
        
        Public Sub SetUsePeriodmonth1Null()
            Me(Me.tableTable62.UsePeriodmonth1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsUsePeriodDay1Null() As Boolean
            Return Me.IsNull(Me.tableTable62.UsePeriodDay1Column)
        End Function
        
        Public Sub SetUsePeriodDay1Null()
            Me(Me.tableTable62.UsePeriodDay1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsUsePeriodYear2Null() As Boolean
            Return Me.IsNull(Me.tableTable62.UsePeriodYear2Column)
        End Function
        
        Public Sub SetUsePeriodYear2Null()
            Me(Me.tableTable62.UsePeriodYear2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsUsePeriodmonth2Null() As Boolean
            Return Me.IsNull(Me.tableTable62.UsePeriodmonth2Column)
        End Function
        
        Public Sub SetUsePeriodmonth2Null()
            Me(Me.tableTable62.UsePeriodmonth2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsUsePeriodDay2Null() As Boolean
            Return Me.IsNull(Me.tableTable62.UsePeriodDay2Column)
        End Function
        
        Public Sub SetUsePeriodDay2Null()
            Me(Me.tableTable62.UsePeriodDay2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsBondNumberNull() As Boolean
            Return Me.IsNull(Me.tableTable62.BondNumberColumn)
        End Function
        
        Public Sub SetBondNumberNull()
            Me(Me.tableTable62.BondNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsBondDateYearNull() As Boolean
            Return Me.IsNull(Me.tableTable62.BondDateYearColumn)
        End Function
        
        Public Sub SetBondDateYearNull()
            Me(Me.tableTable62.BondDateYearColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsBondDateMonthNull() As Boolean
            Return Me.IsNull(Me.tableTable62.BondDateMonthColumn)
        End Function
        
        Public Sub SetBondDateMonthNull()
            Me(Me.tableTable62.BondDateMonthColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsBondDateDayNull() As Boolean
            Return Me.IsNull(Me.tableTable62.BondDateDayColumn)
        End Function
        
        Public Sub SetBondDateDayNull()
            Me(Me.tableTable62.BondDateDayColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsBonderNameNull() As Boolean
            Return Me.IsNull(Me.tableTable62.BonderNameColumn)
        End Function
        
        Public Sub SetBonderNameNull()
            Me(Me.tableTable62.BonderNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsTemporaryUseNumNull() As Boolean
            Return Me.IsNull(Me.tableTable62.TemporaryUseNumColumn)
        End Function
        
        Public Sub SetTemporaryUseNumNull()
            Me(Me.tableTable62.TemporaryUseNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsTemporaryUseYearNull() As Boolean
            Return Me.IsNull(Me.tableTable62.TemporaryUseYearColumn)
        End Function
        
        Public Sub SetTemporaryUseYearNull()
            Me(Me.tableTable62.TemporaryUseYearColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsTemporaryUseMonthNull() As Boolean
            Return Me.IsNull(Me.tableTable62.TemporaryUseMonthColumn)
        End Function
        
        Public Sub SetTemporaryUseMonthNull()
            Me(Me.tableTable62.TemporaryUseMonthColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsTemporaryUseDayNull() As Boolean
            Return Me.IsNull(Me.tableTable62.TemporaryUseDayColumn)
        End Function
        
        Public Sub SetTemporaryUseDayNull()
            Me(Me.tableTable62.TemporaryUseDayColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNoteNull() As Boolean
            Return Me.IsNull(Me.tableTable62.NoteColumn)
        End Function
        
    End Class
    
End Class
