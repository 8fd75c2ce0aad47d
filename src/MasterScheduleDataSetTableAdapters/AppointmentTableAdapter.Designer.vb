Option Strict Off
Option Explicit On

Namespace MasterScheduleDataSetTableAdapters
    
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.ComponentModel.DataObjectAttribute(true),  _
     System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSD"& _
        "esigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class AppointmentTableAdapter
        Inherits System.ComponentModel.Component
        
        Private WithEvents _adapter As System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private ReadOnly Property Adapter() As System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Appointment"
            tableMapping.ColumnMappings.Add("ID", "ID")
            tableMapping.ColumnMappings.Add("BFam_ID", "BFam_ID")
            tableMapping.ColumnMappings.Add("Resource_ID", "Resource_ID")
            tableMapping.ColumnMappings.Add("AppointmentTypeCd", "AppointmentTypeCd")
            tableMapping.ColumnMappings.Add("WICAppointmentTypeCd", "WICAppointmentTypeCd")
            tableMapping.ColumnMappings.Add("Subject", "Subject")
            tableMapping.ColumnMappings.Add("OverBookAllowIn", "OverBookAllowIn")
            tableMapping.ColumnMappings.Add("WalkInIn", "WalkInIn")
            tableMapping.ColumnMappings.Add("ExceedProcStandardIn", "ExceedProcStandardIn")
            tableMapping.ColumnMappings.Add("ProcStandardReasonCd", "ProcStandardReasonCd")
            tableMapping.ColumnMappings.Add("Note", "Note")
            tableMapping.ColumnMappings.Add("MaxStudentNr", "MaxStudentNr")
            tableMapping.ColumnMappings.Add("UpdatedMaxStudentNr", "UpdatedMaxStudentNr")
            tableMapping.ColumnMappings.Add("OverBookReason", "OverBookReason")
            tableMapping.ColumnMappings.Add("AppointmentStatusCd", "AppointmentStatusCd")
            tableMapping.ColumnMappings.Add("RescheduledReason", "RescheduledReason")
            tableMapping.ColumnMappings.Add("Stfp_ID", "Stfp_ID")
            tableMapping.ColumnMappings.Add("Org_ID", "Org_ID")
            tableMapping.ColumnMappings.Add("NEClass_ID", "NEClass_ID")
            tableMapping.ColumnMappings.Add("AutoDialResult", "AutoDialResult")
            tableMapping.ColumnMappings.Add("AutoDialPhoneNr", "AutoDialPhoneNr")
            tableMapping.ColumnMappings.Add("AutoDialResponse", "AutoDialResponse")
            tableMapping.ColumnMappings.Add("InsertStfpID", "InsertStfpID")
            tableMapping.ColumnMappings.Add("InsertDt", "InsertDt")
            tableMapping.ColumnMappings.Add("ModifyStfpID", "ModifyStfpID")
            tableMapping.ColumnMappings.Add("ModifyDt", "ModifyDt")
            tableMapping.ColumnMappings.Add("Cln_ID", "Cln_ID")
            tableMapping.ColumnMappings.Add("StartTime", "StartTime")
            tableMapping.ColumnMappings.Add("EndTime", "EndTime")
            tableMapping.ColumnMappings.Add("AutoDialFileDt", "AutoDialFileDt")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Appointment] WHERE (([ID] = @Original_ID) AND ((@IsNull_BFam_ID = 1 "& _
                "AND [BFam_ID] IS NULL) OR ([BFam_ID] = @Original_BFam_ID)) AND ([AppointmentTyp"& _
                "eCd] = @Original_AppointmentTypeCd) AND ((@IsNull_WICAppointmentTypeCd = 1 AND ["& _
                "WICAppointmentTypeCd] IS NULL) OR ([WICAppointmentTypeCd] = @Original_WICAppoint"& _
                "mentTypeCd)) AND ((@IsNull_Subject = 1 AND [Subject] IS NULL) OR ([Subject] = @O"& _
                "riginal_Subject)) AND ([OverBookAllowIn] = @Original_OverBookAllowIn) AND ([Walk"& _
                "InIn] = @Original_WalkInIn) AND ([ExceedProcStandardIn] = @Original_ExceedProcSt"& _
                "andardIn) AND ((@IsNull_ProcStandardReasonCd = 1 AND [ProcStandardReasonCd] IS N"& _
                "ULL) OR ([ProcStandardReasonCd] = @Original_ProcStandardReasonCd)) AND ((@IsNull"& _
                "_MaxStudentNr = 1 AND [MaxStudentNr] IS NULL) OR ([MaxStudentNr] = @Original_Max"& _
                "StudentNr)) AND ((@IsNull_UpdatedMaxStudentNr = 1 AND [UpdatedMaxStudentNr] IS N"& _
                "ULL) OR ([UpdatedMaxStudentNr] = @Original_UpdatedMaxStudentNr)) AND ((@IsNull_O"& _
                "verBookReason = 1 AND [OverBookReason] IS NULL) OR ([OverBookReason] = @Original"& _
                "_OverBookReason)) AND ((@IsNull_AppointmentStatusCd = 1 AND [AppointmentStatusCd"& _
                "] IS NULL) OR ([AppointmentStatusCd] = @Original_AppointmentStatusCd)) AND ((@Is"& _
                "Null_RescheduledReason = 1 AND [RescheduledReason] IS NULL) OR ([RescheduledReas"& _
                "on] = @Original_RescheduledReason)) AND ((@IsNull_Stfp_ID = 1 AND [Stfp_ID] IS N"& _
                "ULL) OR ([Stfp_ID] = @Original_Stfp_ID)) AND ((@IsNull_Org_ID = 1 AND [Org_ID] I"& _
                "S NULL) OR ([Org_ID] = @Original_Org_ID)) AND ((@IsNull_NEClass_ID = 1 AND [NECl"& _
                "ass_ID] IS NULL) OR ([NEClass_ID] = @Original_NEClass_ID)) AND ((@IsNull_AutoDia"& _
                "lResult = 1 AND [AutoDialResult] IS NULL) OR ([AutoDialResult] = @Original_AutoD"& _
                "ialResult)) AND ((@IsNull_AutoDialPhoneNr = 1 AND [AutoDialPhoneNr] IS NULL) OR "& _
                "([AutoDialPhoneNr] = @Original_AutoDialPhoneNr)) AND ((@IsNull_AutoDialResponse "& _
                "= 1 AND [AutoDialResponse] IS NULL) OR ([AutoDialResponse] = @Original_AutoDialR"& _
                "esponse)) AND ([InsertStfpID] = @Original_InsertStfpID) AND ([InsertDt] = @Origi"& _
                "nal_InsertDt) AND ([ModifyStfpID] = @Original_ModifyStfpID) AND ([ModifyDt] = @O"& _
                "riginal_ModifyDt) AND ([Cln_ID] = @Original_Cln_ID) AND ([StartTime] = @Original"& _
                "_StartTime) AND ([EndTime] = @Original_EndTime) AND ((@IsNull_AutoDialFileDt = 1"& _
                " AND [AutoDialFileDt] IS NULL) OR ([AutoDialFileDt] = @Original_AutoDialFileDt))"& _
                ")"
            Me._adapter.DeleteCommand.CommandType = System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_ID", System.Data.SqlDbType.UniqueIdentifier, 0, System.Data.ParameterDirection.Input, 0, 0, "ID", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_BFam_ID", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "BFam_ID", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_BFam_ID", System.Data.SqlDbType.UniqueIdentifier, 0, System.Data.ParameterDirection.Input, 0, 0, "BFam_ID", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_AppointmentTypeCd", System.Data.SqlDbType.Char, 0, System.Data.ParameterDirection.Input, 0, 0, "AppointmentTypeCd", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_WICAppointmentTypeCd", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "WICAppointmentTypeCd", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_WICAppointmentTypeCd", System.Data.SqlDbType.Char, 0, System.Data.ParameterDirection.Input, 0, 0, "WICAppointmentTypeCd", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_Subject", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Subject", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_Subject", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "Subject", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_OverBookAllowIn", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "OverBookAllowIn", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_WalkInIn", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "WalkInIn", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_ExceedProcStandardIn", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "ExceedProcStandardIn", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_ProcStandardReasonCd", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "ProcStandardReasonCd", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_ProcStandardReasonCd", System.Data.SqlDbType.Char, 0, System.Data.ParameterDirection.Input, 0, 0, "ProcStandardReasonCd", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_MaxStudentNr", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "MaxStudentNr", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_MaxStudentNr", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "MaxStudentNr", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_UpdatedMaxStudentNr", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "UpdatedMaxStudentNr", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_UpdatedMaxStudentNr", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "UpdatedMaxStudentNr", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_OverBookReason", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "OverBookReason", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_OverBookReason", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "OverBookReason", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_AppointmentStatusCd", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "AppointmentStatusCd", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_AppointmentStatusCd", System.Data.SqlDbType.Char, 0, System.Data.ParameterDirection.Input, 0, 0, "AppointmentStatusCd", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_RescheduledReason", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "RescheduledReason", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_RescheduledReason", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "RescheduledReason", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_Stfp_ID", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Stfp_ID", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_Stfp_ID", System.Data.SqlDbType.UniqueIdentifier, 0, System.Data.ParameterDirection.Input, 0, 0, "Stfp_ID", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_Org_ID", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Org_ID", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_Org_ID", System.Data.SqlDbType.UniqueIdentifier, 0, System.Data.ParameterDirection.Input, 0, 0, "Org_ID", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_NEClass_ID", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "NEClass_ID", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_NEClass_ID", System.Data.SqlDbType.UniqueIdentifier, 0, System.Data.ParameterDirection.Input, 0, 0, "NEClass_ID", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_AutoDialResult", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "AutoDialResult", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_AutoDialResult", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "AutoDialResult", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_AutoDialPhoneNr", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "AutoDialPhoneNr", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_AutoDialPhoneNr", System.Data.SqlDbType.Char, 0, System.Data.ParameterDirection.Input, 0, 0, "AutoDialPhoneNr", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_AutoDialResponse", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "AutoDialResponse", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_AutoDialResponse", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "AutoDialResponse", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_InsertStfpID", System.Data.SqlDbType.UniqueIdentifier, 0, System.Data.ParameterDirection.Input, 0, 0, "InsertStfpID", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_InsertDt", System.Data.SqlDbType.DateTime, 0, System.Data.ParameterDirection.Input, 0, 0, "InsertDt", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_ModifyStfpID", System.Data.SqlDbType.UniqueIdentifier, 0, System.Data.ParameterDirection.Input, 0, 0, "ModifyStfpID", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_ModifyDt", System.Data.SqlDbType.DateTime, 0, System.Data.ParameterDirection.Input, 0, 0, "ModifyDt", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_Cln_ID", System.Data.SqlDbType.UniqueIdentifier, 0, System.Data.ParameterDirection.Input, 0, 0, "Cln_ID", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_StartTime", System.Data.SqlDbType.DateTimeOffset, 0, System.Data.ParameterDirection.Input, 0, 0, "StartTime", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_EndTime", System.Data.SqlDbType.DateTimeOffset, 0, System.Data.ParameterDirection.Input, 0, 0, "EndTime", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_AutoDialFileDt", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "AutoDialFileDt", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_AutoDialFileDt", System.Data.SqlDbType.DateTimeOffset, 0, System.Data.ParameterDirection.Input, 0, 0, "AutoDialFileDt", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Appointment] ([ID], [BFam_ID], [Resource_ID], [AppointmentTypeCd], ["& _
                "WICAppointmentTypeCd], [Subject], [OverBookAllowIn], [WalkInIn], [ExceedProcStan"& _
                "dardIn], [ProcStandardReasonCd], [Note], [MaxStudentNr], [UpdatedMaxStudentNr], ["& _
                "OverBookReason], [AppointmentStatusCd], [RescheduledReason], [Stfp_ID], [Org_ID]"& _
                ", [NEClass_ID], [AutoDialResult], [AutoDialPhoneNr], [AutoDialResponse], [InsertS"& _
                "tfpID], [InsertDt], [ModifyStfpID], [ModifyDt], [Cln_ID], [StartTime], [EndTime]"& _
                ", [AutoDialFileDt]) VALUES (@ID, @BFam_ID, @Resource_ID, @AppointmentTypeCd, @WI"& _
                "CAppointmentTypeCd, @Subject, @OverBookAllowIn, @WalkInIn, @ExceedProcStandardIn"& _
                ", @ProcStandardReasonCd, @Note, @MaxStudentNr, @UpdatedMaxStudentNr, @OverBookRe"& _
                "ason, @AppointmentStatusCd, @RescheduledReason, @Stfp_ID, @Org_ID, @NEClass_ID, "& _
                "@AutoDialResult, @AutoDialPhoneNr, @AutoDialResponse, @InsertStfpID, @InsertDt, @"& _
                "ModifyStfpID, @ModifyDt, @Cln_ID, @StartTime, @EndTime, @AutoDialFileDt);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"S"& _
                "ELECT ID, BFam_ID, Resource_ID, AppointmentTypeCd, WICAppointmentTypeCd, Subject"& _
                ", OverBookAllowIn, WalkInIn, ExceedProcStandardIn, ProcStandardReasonCd, Note, M"& _
                "axStudentNr, UpdatedMaxStudentNr, OverBookReason, AppointmentStatusCd, Reschedul"& _
                "edReason, Stfp_ID, Org_ID, NEClass_ID, AutoDialResult, AutoDialPhoneNr, AutoDialR"& _
                "esponse, InsertStfpID, InsertDt, ModifyStfpID, ModifyDt, Cln_ID, StartTime, EndTi"& _
                "me, AutoDialFileDt FROM Appointment WHERE (ID = @ID)"
            Me._adapter.InsertCommand.CommandType = System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ID", System.Data.SqlDbType.UniqueIdentifier, 0, System.Data.ParameterDirection.Input, 0, 0, "ID", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@BFam_ID", System.Data.SqlDbType.UniqueIdentifier, 0, System.Data.ParameterDirection.Input, 0, 0, "BFam_ID", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Resource_ID", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "Resource_ID", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@AppointmentTypeCd", System.Data.SqlDbType.Char, 0, System.Data.ParameterDirection.Input, 0, 0, "AppointmentTypeCd", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@WICAppointmentTypeCd", System.Data.SqlDbType.Char, 0, System.Data.ParameterDirection.Input, 0, 0, "WICAppointmentTypeCd", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Subject", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "Subject", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@OverBookAllowIn", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "OverBookAllowIn", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@WalkInIn", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "WalkInIn", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ExceedProcStandardIn", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "ExceedProcStandardIn", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ProcStandardReasonCd", System.Data.SqlDbType.Char, 0, System.Data.ParameterDirection.Input, 0, 0, "ProcStandardReasonCd", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Note", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "Note", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@MaxStudentNr", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "MaxStudentNr", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@UpdatedMaxStudentNr", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "UpdatedMaxStudentNr", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@OverBookReason", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "OverBookReason", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@AppointmentStatusCd", System.Data.SqlDbType.Char, 0, System.Data.ParameterDirection.Input, 0, 0, "AppointmentStatusCd", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RescheduledReason", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "RescheduledReason", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Stfp_ID", System.Data.SqlDbType.UniqueIdentifier, 0, System.Data.ParameterDirection.Input, 0, 0, "Stfp_ID", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Org_ID", System.Data.SqlDbType.UniqueIdentifier, 0, System.Data.ParameterDirection.Input, 0, 0, "Org_ID", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@NEClass_ID", System.Data.SqlDbType.UniqueIdentifier, 0, System.Data.ParameterDirection.Input, 0, 0, "NEClass_ID", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@AutoDialResult", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "AutoDialResult", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@AutoDialPhoneNr", System.Data.SqlDbType.Char, 0, System.Data.ParameterDirection.Input, 0, 0, "AutoDialPhoneNr", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@AutoDialResponse", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "AutoDialResponse", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@InsertStfpID", System.Data.SqlDbType.UniqueIdentifier, 0, System.Data.ParameterDirection.Input, 0, 0, "InsertStfpID", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@InsertDt", System.Data.SqlDbType.DateTime, 0, System.Data.ParameterDirection.Input, 0, 0, "InsertDt", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ModifyStfpID", System.Data.SqlDbType.UniqueIdentifier, 0, System.Data.ParameterDirection.Input, 0, 0, "ModifyStfpID", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ModifyDt", System.Data.SqlDbType.DateTime, 0, System.Data.ParameterDirection.Input, 0, 0, "ModifyDt", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Cln_ID", System.Data.SqlDbType.UniqueIdentifier, 0, System.Data.ParameterDirection.Input, 0, 0, "Cln_ID", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@StartTime", System.Data.SqlDbType.DateTimeOffset, 0, System.Data.ParameterDirection.Input, 0, 0, "StartTime", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@EndTime", System.Data.SqlDbType.DateTimeOffset, 0, System.Data.ParameterDirection.Input, 0, 0, "EndTime", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@AutoDialFileDt", System.Data.SqlDbType.DateTimeOffset, 0, System.Data.ParameterDirection.Input, 0, 0, "AutoDialFileDt", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Appointment] SET [ID] = @ID, [BFam_ID] = @BFam_ID, [Resource_ID] = @Resou"& _
                "rce_ID, [AppointmentTypeCd] = @AppointmentTypeCd, [WICAppointmentTypeCd] = @WICA"& _
                "ppointmentTypeCd, [Subject] = @Subject, [OverBookAllowIn] = @OverBookAllowIn, [W"& _
                "alkInIn] = @WalkInIn, [ExceedProcStandardIn] = @ExceedProcStandardIn, [ProcStand"& _
                "ardReasonCd] = @ProcStandardReasonCd, [Note] = @Note, [MaxStudentNr] = @MaxStude"& _
                "ntNr, [UpdatedMaxStudentNr] = @UpdatedMaxStudentNr, [OverBookReason] = @OverBook"& _
                "Reason, [AppointmentStatusCd] = @AppointmentStatusCd, [RescheduledReason] = @Resc"& _
                "heduledReason, [Stfp_ID] = @Stfp_ID, [Org_ID] = @Org_ID, [NEClass_ID] = @NEClass"& _
                "_ID, [AutoDialResult] = @AutoDialResult, [AutoDialPhoneNr] = @AutoDialPhoneNr, [A"& _
                "utoDialResponse] = @AutoDialResponse, [InsertStfpID] = @InsertStfpID, [InsertDt] "& _
                "= @InsertDt, [ModifyStfpID] = @ModifyStfpID, [ModifyDt] = @ModifyDt, [Cln_ID] = @"& _
                "Cln_ID, [StartTime] = @StartTime, [EndTime] = @EndTime, [AutoDialFileDt] = @AutoD"& _
                "ialFileDt WHERE (([ID] = @Original_ID) AND ((@IsNull_BFam_ID = 1 AND [BFam_ID] I"& _
                "S NULL) OR ([BFam_ID] = @Original_BFam_ID)) AND ([AppointmentTypeCd] = @Original"& _
                "_AppointmentTypeCd) AND ((@IsNull_WICAppointmentTypeCd = 1 AND [WICAppointmentTy"& _
                "peCd] IS NULL) OR ([WICAppointmentTypeCd] = @Original_WICAppointmentTypeCd)) AND"& _
                " ((@IsNull_Subject = 1 AND [Subject] IS NULL) OR ([Subject] = @Original_Subject)"& _
                ") AND ([OverBookAllowIn] = @Original_OverBookAllowIn) AND ([WalkInIn] = @Origina"& _
                "l_WalkInIn) AND ([ExceedProcStandardIn] = @Original_ExceedProcStandardIn) AND (("& _
                "@IsNull_ProcStandardReasonCd = 1 AND [ProcStandardReasonCd] IS NULL) OR ([ProcSt"& _
                "andardReasonCd] = @Original_ProcStandardReasonCd)) AND ((@IsNull_MaxStudentNr = "& _
                "1 AND [MaxStudentNr] IS NULL) OR ([MaxStudentNr] = @Original_MaxStudentNr)) AND "& _
                "((@IsNull_UpdatedMaxStudentNr = 1 AND [UpdatedMaxStudentNr] IS NULL) OR ([Update"& _
                "dMaxStudentNr] = @Original_UpdatedMaxStudentNr)) AND ((@IsNull_OverBookReason = "& _
                "1 AND [OverBookReason] IS NULL) OR ([OverBookReason] = @Original_OverBookReason)"& _
                ") AND ((@IsNull_AppointmentStatusCd = 1 AND [AppointmentStatusCd] IS NULL) OR (["& _
                "AppointmentStatusCd] = @Original_AppointmentStatusCd)) AND ((@IsNull_RescheduledR"& _
                "eason = 1 AND [RescheduledReason] IS NULL) OR ([RescheduledReason] = @Original_R"& _
                "escheduledReason)) AND ((@IsNull_Stfp_ID = 1 AND [Stfp_ID] IS NULL) OR ([Stfp_ID"& _
                "] = @Original_Stfp_ID)) AND ((@IsNull_Org_ID = 1 AND [Org_ID] IS NULL) OR ([Org_"& _
                "ID] = @Original_Org_ID)) AND ((@IsNull_NEClass_ID = 1 AND [NEClass_ID] IS NULL) "& _
                "OR ([NEClass_ID] = @Original_NEClass_ID)) AND ((@IsNull_AutoDialResult = 1 AND [A"& _
                "utoDialResult] IS NULL) OR ([AutoDialResult] = @Original_AutoDialResult)) AND (("& _
                "@IsNull_AutoDialPhoneNr = 1 AND [AutoDialPhoneNr] IS NULL) OR ([AutoDialPhoneNr]"& _
                " = @Original_AutoDialPhoneNr)) AND ((@IsNull_AutoDialResponse = 1 AND [AutoDialR"& _
                "esponse] IS NULL) OR ([AutoDialResponse] = @Original_AutoDialResponse)) AND ([In"& _
                "sertStfpID] = @Original_InsertStfpID) AND ([InsertDt] = @Original_InsertDt) AND "& _
                "([ModifyStfpID] = @Original_ModifyStfpID) AND ([ModifyDt] = @Original_ModifyDt) "& _
                "AND ([Cln_ID] = @Original_Cln_ID) AND ([StartTime] = @Original_StartTime) AND (["& _
                "EndTime] = @Original_EndTime) AND ((@IsNull_AutoDialFileDt = 1 AND [AutoDialFileD"& _
                "t] IS NULL) OR ([AutoDialFileDt] = @Original_AutoDialFileDt)));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT "& _
                "ID, BFam_ID, Resource_ID, AppointmentTypeCd, WICAppointmentTypeCd, Subject, Over"& _
                "BookAllowIn, WalkInIn, ExceedProcStandardIn, ProcStandardReasonCd, Note, MaxStude"& _
                "ntNr, UpdatedMaxStudentNr, OverBookReason, AppointmentStatusCd, RescheduledReaso"& _
                "n, Stfp_ID, Org_ID, NEClass_ID, AutoDialResult, AutoDialPhoneNr, AutoDialRespons"& _
                "e, InsertStfpID, InsertDt, ModifyStfpID, ModifyDt, Cln_ID, StartTime, EndTime, Au"& _
                "toDialFileDt FROM Appointment WHERE (ID = @ID)"
            Me._adapter.UpdateCommand.CommandType = System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ID", System.Data.SqlDbType.UniqueIdentifier, 0, System.Data.ParameterDirection.Input, 0, 0, "ID", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@BFam_ID", System.Data.SqlDbType.UniqueIdentifier, 0, System.Data.ParameterDirection.Input, 0, 0, "BFam_ID", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Resource_ID", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "Resource_ID", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@AppointmentTypeCd", System.Data.SqlDbType.Char, 0, System.Data.ParameterDirection.Input, 0, 0, "AppointmentTypeCd", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@WICAppointmentTypeCd", System.Data.SqlDbType.Char, 0, System.Data.ParameterDirection.Input, 0, 0, "WICAppointmentTypeCd", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Subject", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "Subject", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@OverBookAllowIn", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "OverBookAllowIn", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@WalkInIn", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "WalkInIn", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ExceedProcStandardIn", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "ExceedProcStandardIn", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ProcStandardReasonCd", System.Data.SqlDbType.Char, 0, System.Data.ParameterDirection.Input, 0, 0, "ProcStandardReasonCd", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Note", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "Note", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@MaxStudentNr", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "MaxStudentNr", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@UpdatedMaxStudentNr", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "UpdatedMaxStudentNr", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@OverBookReason", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "OverBookReason", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@AppointmentStatusCd", System.Data.SqlDbType.Char, 0, System.Data.ParameterDirection.Input, 0, 0, "AppointmentStatusCd", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RescheduledReason", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "RescheduledReason", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Stfp_ID", System.Data.SqlDbType.UniqueIdentifier, 0, System.Data.ParameterDirection.Input, 0, 0, "Stfp_ID", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Org_ID", System.Data.SqlDbType.UniqueIdentifier, 0, System.Data.ParameterDirection.Input, 0, 0, "Org_ID", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@NEClass_ID", System.Data.SqlDbType.UniqueIdentifier, 0, System.Data.ParameterDirection.Input, 0, 0, "NEClass_ID", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@AutoDialResult", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "AutoDialResult", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@AutoDialPhoneNr", System.Data.SqlDbType.Char, 0, System.Data.ParameterDirection.Input, 0, 0, "AutoDialPhoneNr", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@AutoDialResponse", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "AutoDialResponse", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@InsertStfpID", System.Data.SqlDbType.UniqueIdentifier, 0, System.Data.ParameterDirection.Input, 0, 0, "InsertStfpID", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@InsertDt", System.Data.SqlDbType.DateTime, 0, System.Data.ParameterDirection.Input, 0, 0, "InsertDt", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ModifyStfpID", System.Data.SqlDbType.UniqueIdentifier, 0, System.Data.ParameterDirection.Input, 0, 0, "ModifyStfpID", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ModifyDt", System.Data.SqlDbType.DateTime, 0, System.Data.ParameterDirection.Input, 0, 0, "ModifyDt", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Cln_ID", System.Data.SqlDbType.UniqueIdentifier, 0, System.Data.ParameterDirection.Input, 0, 0, "Cln_ID", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@StartTime", System.Data.SqlDbType.DateTimeOffset, 0, System.Data.ParameterDirection.Input, 0, 0, "StartTime", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@EndTime", System.Data.SqlDbType.DateTimeOffset, 0, System.Data.ParameterDirection.Input, 0, 0, "EndTime", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@AutoDialFileDt", System.Data.SqlDbType.DateTimeOffset, 0, System.Data.ParameterDirection.Input, 0, 0, "AutoDialFileDt", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_ID", System.Data.SqlDbType.UniqueIdentifier, 0, System.Data.ParameterDirection.Input, 0, 0, "ID", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_BFam_ID", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "BFam_ID", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_BFam_ID", System.Data.SqlDbType.UniqueIdentifier, 0, System.Data.ParameterDirection.Input, 0, 0, "BFam_ID", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_AppointmentTypeCd", System.Data.SqlDbType.Char, 0, System.Data.ParameterDirection.Input, 0, 0, "AppointmentTypeCd", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_WICAppointmentTypeCd", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "WICAppointmentTypeCd", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_WICAppointmentTypeCd", System.Data.SqlDbType.Char, 0, System.Data.ParameterDirection.Input, 0, 0, "WICAppointmentTypeCd", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_Subject", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Subject", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_Subject", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "Subject", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_OverBookAllowIn", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "OverBookAllowIn", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_WalkInIn", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "WalkInIn", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_ExceedProcStandardIn", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "ExceedProcStandardIn", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_ProcStandardReasonCd", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "ProcStandardReasonCd", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_ProcStandardReasonCd", System.Data.SqlDbType.Char, 0, System.Data.ParameterDirection.Input, 0, 0, "ProcStandardReasonCd", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_MaxStudentNr", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "MaxStudentNr", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_MaxStudentNr", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "MaxStudentNr", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_UpdatedMaxStudentNr", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "UpdatedMaxStudentNr", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_UpdatedMaxStudentNr", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "UpdatedMaxStudentNr", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_OverBookReason", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "OverBookReason", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_OverBookReason", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "OverBookReason", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_AppointmentStatusCd", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "AppointmentStatusCd", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_AppointmentStatusCd", System.Data.SqlDbType.Char, 0, System.Data.ParameterDirection.Input, 0, 0, "AppointmentStatusCd", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_RescheduledReason", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "RescheduledReason", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_RescheduledReason", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "RescheduledReason", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_Stfp_ID", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Stfp_ID", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_Stfp_ID", System.Data.SqlDbType.UniqueIdentifier, 0, System.Data.ParameterDirection.Input, 0, 0, "Stfp_ID", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_Org_ID", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Org_ID", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_Org_ID", System.Data.SqlDbType.UniqueIdentifier, 0, System.Data.ParameterDirection.Input, 0, 0, "Org_ID", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_NEClass_ID", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "NEClass_ID", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_NEClass_ID", System.Data.SqlDbType.UniqueIdentifier, 0, System.Data.ParameterDirection.Input, 0, 0, "NEClass_ID", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_AutoDialResult", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "AutoDialResult", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_AutoDialResult", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "AutoDialResult", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_AutoDialPhoneNr", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "AutoDialPhoneNr", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_AutoDialPhoneNr", System.Data.SqlDbType.Char, 0, System.Data.ParameterDirection.Input, 0, 0, "AutoDialPhoneNr", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_AutoDialResponse", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "AutoDialResponse", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_AutoDialResponse", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "AutoDialResponse", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_InsertStfpID", System.Data.SqlDbType.UniqueIdentifier, 0, System.Data.ParameterDirection.Input, 0, 0, "InsertStfpID", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_InsertDt", System.Data.SqlDbType.DateTime, 0, System.Data.ParameterDirection.Input, 0, 0, "InsertDt", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_ModifyStfpID", System.Data.SqlDbType.UniqueIdentifier, 0, System.Data.ParameterDirection.Input, 0, 0, "ModifyStfpID", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_ModifyDt", System.Data.SqlDbType.DateTime, 0, System.Data.ParameterDirection.Input, 0, 0, "ModifyDt", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_Cln_ID", System.Data.SqlDbType.UniqueIdentifier, 0, System.Data.ParameterDirection.Input, 0, 0, "Cln_ID", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_StartTime", System.Data.SqlDbType.DateTimeOffset, 0, System.Data.ParameterDirection.Input, 0, 0, "StartTime", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_EndTime", System.Data.SqlDbType.DateTimeOffset, 0, System.Data.ParameterDirection.Input, 0, 0, "EndTime", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_AutoDialFileDt", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "AutoDialFileDt", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_AutoDialFileDt", System.Data.SqlDbType.DateTimeOffset, 0, System.Data.ParameterDirection.Input, 0, 0, "AutoDialFileDt", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.WICConnectionString
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New System.Data.SqlClient.SqlCommand(1) {}
            Me._commandCollection(0) = New System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        ID, BFam_ID, Resource_ID, AppointmentTypeCd, WICAppointmentType"& _
                "Cd, Subject, OverBookAllowIn, WalkInIn, ExceedProcStandardIn, ProcStandardReason"& _
                "Cd, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Note, MaxStudentNr, UpdatedMaxStudentNr, Ove"& _
                "rBookReason, AppointmentStatusCd, RescheduledReason, Stfp_ID, Org_ID, NEClass_ID,"& _
                " AutoDialResult, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         AutoDialPhoneNr, AutoDialResponse, InsertSt"& _
                "fpID, InsertDt, ModifyStfpID, ModifyDt, Cln_ID, StartTime, EndTime, AutoDialFileD"& _
                "t"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            Appointment"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        "& _
                "(Cln_ID = @ClinicID) AND (StartTime >= CONVERT(datetime, CONVERT(varchar, GETDAT"& _
                "E()-1, 101) + ' 00:00:00'))"
            Me._commandCollection(0).CommandType = System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New System.Data.SqlClient.SqlParameter("@ClinicID", System.Data.SqlDbType.UniqueIdentifier, 16, System.Data.ParameterDirection.Input, 0, 0, "Cln_ID", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1) = New System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT AppointmentStatusCd, AppointmentTypeCd, AutoDialFileDt, AutoDialPhoneNr, A"& _
                "utoDialResponse, AutoDialResult, BFam_ID, Cln_ID, EndTime, ExceedProcStandardIn,"& _
                " ID, InsertDt, InsertStfpID, MaxStudentNr, ModifyDt, ModifyStfpID, NEClass_ID, No"& _
                "te, Org_ID, OverBookAllowIn, OverBookReason, ProcStandardReasonCd, RescheduledRe"& _
                "ason, Resource_ID, StartTime, Stfp_ID, Subject, UpdatedMaxStudentNr, WICAppointm"& _
                "entTypeCd, WalkInIn FROM Appointment WHERE (Cln_ID = @ClinicID) AND (StartTime B"& _
                "ETWEEN @StartDate AND @EndDate)"
            Me._commandCollection(1).CommandType = System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New System.Data.SqlClient.SqlParameter("@ClinicID", System.Data.SqlDbType.UniqueIdentifier, 16, System.Data.ParameterDirection.Input, 0, 0, "Cln_ID", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New System.Data.SqlClient.SqlParameter("@StartDate", System.Data.SqlDbType.DateTimeOffset, 10, System.Data.ParameterDirection.Input, 0, 0, "StartTime", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New System.Data.SqlClient.SqlParameter("@EndDate", System.Data.SqlDbType.DateTimeOffset, 10, System.Data.ParameterDirection.Input, 0, 0, "StartTime", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function FillByClinicId(ByVal dataTable As MasterScheduleDataSet.AppointmentDataTable, ByVal ClinicID As System.Guid) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(ClinicID,System.Guid)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByClinicIDAndDateRange(ByVal dataTable As MasterScheduleDataSet.AppointmentDataTable, ByVal ClinicID As System.Guid, ByVal StartDate As String, ByVal EndDate As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(ClinicID,System.Guid)
            If (StartDate Is Nothing) Then
                Throw New System.ArgumentNullException("StartDate")
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(StartDate,String)
            End If
            If (EndDate Is Nothing) Then
                Throw New System.ArgumentNullException("EndDate")
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(EndDate,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByClinicIDAndDateRange(ByVal ClinicID As System.Guid, ByVal StartDate As String, ByVal EndDate As String) As MasterScheduleDataSet.AppointmentDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(ClinicID,System.Guid)
            If (StartDate Is Nothing) Then
                Throw New System.ArgumentNullException("StartDate")
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(StartDate,String)
            End If
            If (EndDate Is Nothing) Then
                Throw New System.ArgumentNullException("EndDate")
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(EndDate,String)
            End If
            Dim dataTable As MasterScheduleDataSet.AppointmentDataTable = New MasterScheduleDataSet.AppointmentDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As MasterScheduleDataSet.AppointmentDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As MasterScheduleDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "Appointment")
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New System.Data.DataRow() {dataRow})
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete( _
                    ByVal Original_ID As System.Guid,  _
                    ByVal Original_BFam_ID As System.Nullable(Of System.Guid),  _
                    ByVal Original_AppointmentTypeCd As String,  _
                    ByVal Original_WICAppointmentTypeCd As String,  _
                    ByVal Original_Subject As String,  _
                    ByVal Original_OverBookAllowIn As Boolean,  _
                    ByVal Original_WalkInIn As Boolean,  _
                    ByVal Original_ExceedProcStandardIn As Boolean,  _
                    ByVal Original_ProcStandardReasonCd As String,  _
                    ByVal Original_MaxStudentNr As System.Nullable(Of Integer),  _
                    ByVal Original_UpdatedMaxStudentNr As System.Nullable(Of Integer),  _
                    ByVal Original_OverBookReason As String,  _
                    ByVal Original_AppointmentStatusCd As String,  _
                    ByVal Original_RescheduledReason As String,  _
                    ByVal Original_Stfp_ID As System.Nullable(Of System.Guid),  _
                    ByVal Original_Org_ID As System.Nullable(Of System.Guid),  _
                    ByVal Original_NEClass_ID As System.Nullable(Of System.Guid),  _
                    ByVal Original_AutoDialResult As String,  _
                    ByVal Original_AutoDialPhoneNr As String,  _
                    ByVal Original_AutoDialResponse As String,  _
                    ByVal Original_InsertStfpID As System.Guid,  _
                    ByVal Original_InsertDt As Date,  _
                    ByVal Original_ModifyStfpID As System.Guid,  _
                    ByVal Original_ModifyDt As Date,  _
                    ByVal Original_Cln_ID As System.Guid,  _
                    ByVal Original_StartTime As System.DateTimeOffset,  _
                    ByVal Original_EndTime As System.DateTimeOffset,  _
                    ByVal Original_AutoDialFileDt As System.Nullable(Of System.DateTimeOffset)) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_ID,System.Guid)
            If (Original_BFam_ID.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_BFam_ID.Value,System.Guid)
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = System.DBNull.Value
            End If
            If (Original_AppointmentTypeCd Is Nothing) Then
                Throw New System.ArgumentNullException("Original_AppointmentTypeCd")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_AppointmentTypeCd,String)
            End If
            If (Original_WICAppointmentTypeCd Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(5).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_WICAppointmentTypeCd,String)
            End If
            If (Original_Subject Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(7).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Subject,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_OverBookAllowIn,Boolean)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_WalkInIn,Boolean)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_ExceedProcStandardIn,Boolean)
            If (Original_ProcStandardReasonCd Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_ProcStandardReasonCd,String)
            End If
            If (Original_MaxStudentNr.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_MaxStudentNr.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = System.DBNull.Value
            End If
            If (Original_UpdatedMaxStudentNr.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_UpdatedMaxStudentNr.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = System.DBNull.Value
            End If
            If (Original_OverBookReason Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_OverBookReason,String)
            End If
            If (Original_AppointmentStatusCd Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(20).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_AppointmentStatusCd,String)
            End If
            If (Original_RescheduledReason Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(22).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_RescheduledReason,String)
            End If
            If (Original_Stfp_ID.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_Stfp_ID.Value,System.Guid)
            Else
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(24).Value = System.DBNull.Value
            End If
            If (Original_Org_ID.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_Org_ID.Value,System.Guid)
            Else
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(26).Value = System.DBNull.Value
            End If
            If (Original_NEClass_ID.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_NEClass_ID.Value,System.Guid)
            Else
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(28).Value = System.DBNull.Value
            End If
            If (Original_AutoDialResult Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(29).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(30).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(29).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_AutoDialResult,String)
            End If
            If (Original_AutoDialPhoneNr Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(31).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(32).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(31).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_AutoDialPhoneNr,String)
            End If
            If (Original_AutoDialResponse Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(33).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(34).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(33).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(34).Value = CType(Original_AutoDialResponse,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(35).Value = CType(Original_InsertStfpID,System.Guid)
            Me.Adapter.DeleteCommand.Parameters(36).Value = CType(Original_InsertDt,Date)
            Me.Adapter.DeleteCommand.Parameters(37).Value = CType(Original_ModifyStfpID,System.Guid)
            Me.Adapter.DeleteCommand.Parameters(38).Value = CType(Original_ModifyDt,Date)
            Me.Adapter.DeleteCommand.Parameters(39).Value = CType(Original_Cln_ID,System.Guid)
            Me.Adapter.DeleteCommand.Parameters(40).Value = CType(Original_StartTime,System.DateTimeOffset)
            Me.Adapter.DeleteCommand.Parameters(41).Value = CType(Original_EndTime,System.DateTimeOffset)
            If (Original_AutoDialFileDt.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(42).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(43).Value = CType(Original_AutoDialFileDt.Value,System.DateTimeOffset)
            Else
                Me.Adapter.DeleteCommand.Parameters(42).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(43).Value = System.DBNull.Value
            End If
            Dim previousConnectionState As System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
                    ByVal ID As System.Guid,  _
                    ByVal BFam_ID As System.Nullable(Of System.Guid),  _
                    ByVal Resource_ID As String,  _
                    ByVal AppointmentTypeCd As String,  _
                    ByVal WICAppointmentTypeCd As String,  _
                    ByVal Subject As String,  _
                    ByVal OverBookAllowIn As Boolean,  _
                    ByVal WalkInIn As Boolean,  _
                    ByVal ExceedProcStandardIn As Boolean,  _
                    ByVal ProcStandardReasonCd As String,  _
                    ByVal Note As String,  _
                    ByVal MaxStudentNr As System.Nullable(Of Integer),  _
                    ByVal UpdatedMaxStudentNr As System.Nullable(Of Integer),  _
                    ByVal OverBookReason As String,  _
                    ByVal AppointmentStatusCd As String,  _
                    ByVal RescheduledReason As String,  _
                    ByVal Stfp_ID As System.Nullable(Of System.Guid),  _
                    ByVal Org_ID As System.Nullable(Of System.Guid),  _
                    ByVal NEClass_ID As System.Nullable(Of System.Guid),  _
                    ByVal AutoDialResult As String,  _
                    ByVal AutoDialPhoneNr As String,  _
                    ByVal AutoDialResponse As String,  _
                    ByVal InsertStfpID As System.Guid,  _
                    ByVal InsertDt As Date,  _
                    ByVal ModifyStfpID As System.Guid,  _
                    ByVal ModifyDt As Date,  _
                    ByVal Cln_ID As System.Guid,  _
                    ByVal StartTime As System.DateTimeOffset,  _
                    ByVal EndTime As System.DateTimeOffset,  _
                    ByVal AutoDialFileDt As System.Nullable(Of System.DateTimeOffset)) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(ID,System.Guid)
            If (BFam_ID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(BFam_ID.Value,System.Guid)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = System.DBNull.Value
            End If
            If (Resource_ID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Resource_ID,String)
            End If
            If (AppointmentTypeCd Is Nothing) Then
                Throw New System.ArgumentNullException("AppointmentTypeCd")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(AppointmentTypeCd,String)
            End If
            If (WICAppointmentTypeCd Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(WICAppointmentTypeCd,String)
            End If
            If (Subject Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Subject,String)
            End If
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(OverBookAllowIn,Boolean)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(WalkInIn,Boolean)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(ExceedProcStandardIn,Boolean)
            If (ProcStandardReasonCd Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(ProcStandardReasonCd,String)
            End If
            If (Note Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(Note,String)
            End If
            If (MaxStudentNr.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(MaxStudentNr.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = System.DBNull.Value
            End If
            If (UpdatedMaxStudentNr.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(UpdatedMaxStudentNr.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = System.DBNull.Value
            End If
            If (OverBookReason Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(OverBookReason,String)
            End If
            If (AppointmentStatusCd Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(AppointmentStatusCd,String)
            End If
            If (RescheduledReason Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(RescheduledReason,String)
            End If
            If (Stfp_ID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(Stfp_ID.Value,System.Guid)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = System.DBNull.Value
            End If
            If (Org_ID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(Org_ID.Value,System.Guid)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = System.DBNull.Value
            End If
            If (NEClass_ID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(NEClass_ID.Value,System.Guid)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = System.DBNull.Value
            End If
            If (AutoDialResult Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(AutoDialResult,String)
            End If
            If (AutoDialPhoneNr Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(AutoDialPhoneNr,String)
            End If
            If (AutoDialResponse Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(AutoDialResponse,String)
            End If
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(InsertStfpID,System.Guid)
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(InsertDt,Date)
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(ModifyStfpID,System.Guid)
            Me.Adapter.InsertCommand.Parameters(25).Value = CType(ModifyDt,Date)
            Me.Adapter.InsertCommand.Parameters(26).Value = CType(Cln_ID,System.Guid)
            Me.Adapter.InsertCommand.Parameters(27).Value = CType(StartTime,System.DateTimeOffset)
            Me.Adapter.InsertCommand.Parameters(28).Value = CType(EndTime,System.DateTimeOffset)
            If (AutoDialFileDt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(AutoDialFileDt.Value,System.DateTimeOffset)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = System.DBNull.Value
            End If
            Dim previousConnectionState As System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal ID As System.Guid,  _
                    ByVal BFam_ID As System.Nullable(Of System.Guid),  _
                    ByVal Resource_ID As String,  _
                    ByVal AppointmentTypeCd As String,  _
                    ByVal WICAppointmentTypeCd As String,  _
                    ByVal Subject As String,  _
                    ByVal OverBookAllowIn As Boolean,  _
                    ByVal WalkInIn As Boolean,  _
                    ByVal ExceedProcStandardIn As Boolean,  _
                    ByVal ProcStandardReasonCd As String,  _
                    ByVal Note As String,  _
                    ByVal MaxStudentNr As System.Nullable(Of Integer),  _
                    ByVal UpdatedMaxStudentNr As System.Nullable(Of Integer),  _
                    ByVal OverBookReason As String,  _
                    ByVal AppointmentStatusCd As String,  _
                    ByVal RescheduledReason As String,  _
                    ByVal Stfp_ID As System.Nullable(Of System.Guid),  _
                    ByVal Org_ID As System.Nullable(Of System.Guid),  _
                    ByVal NEClass_ID As System.Nullable(Of System.Guid),  _
                    ByVal AutoDialResult As String,  _
                    ByVal AutoDialPhoneNr As String,  _
                    ByVal AutoDialResponse As String,  _
                    ByVal InsertStfpID As System.Guid,  _
                    ByVal InsertDt As Date,  _
                    ByVal ModifyStfpID As System.Guid,  _
                    ByVal ModifyDt As Date,  _
                    ByVal Cln_ID As System.Guid,  _
                    ByVal StartTime As System.DateTimeOffset,  _
                    ByVal EndTime As System.DateTimeOffset,  _
                    ByVal AutoDialFileDt As System.Nullable(Of System.DateTimeOffset),  _
                    ByVal Original_ID As System.Guid,  _
                    ByVal Original_BFam_ID As System.Nullable(Of System.Guid),  _
                    ByVal Original_AppointmentTypeCd As String,  _
                    ByVal Original_WICAppointmentTypeCd As String,  _
                    ByVal Original_Subject As String,  _
                    ByVal Original_OverBookAllowIn As Boolean,  _
                    ByVal Original_WalkInIn As Boolean,  _
                    ByVal Original_ExceedProcStandardIn As Boolean,  _
                    ByVal Original_ProcStandardReasonCd As String,  _
                    ByVal Original_MaxStudentNr As System.Nullable(Of Integer),  _
                    ByVal Original_UpdatedMaxStudentNr As System.Nullable(Of Integer),  _
                    ByVal Original_OverBookReason As String,  _
                    ByVal Original_AppointmentStatusCd As String,  _
                    ByVal Original_RescheduledReason As String,  _
                    ByVal Original_Stfp_ID As System.Nullable(Of System.Guid),  _
                    ByVal Original_Org_ID As System.Nullable(Of System.Guid),  _
                    ByVal Original_NEClass_ID As System.Nullable(Of System.Guid),  _
                    ByVal Original_AutoDialResult As String,  _
                    ByVal Original_AutoDialPhoneNr As String,  _
                    ByVal Original_AutoDialResponse As String,  _
                    ByVal Original_InsertStfpID As System.Guid,  _
                    ByVal Original_InsertDt As Date,  _
                    ByVal Original_ModifyStfpID As System.Guid,  _
                    ByVal Original_ModifyDt As Date,  _
                    ByVal Original_Cln_ID As System.Guid,  _
                    ByVal Original_StartTime As System.DateTimeOffset,  _
                    ByVal Original_EndTime As System.DateTimeOffset,  _
                    ByVal Original_AutoDialFileDt As System.Nullable(Of System.DateTimeOffset)) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(ID,System.Guid)
            If (BFam_ID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(BFam_ID.Value,System.Guid)
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = System.DBNull.Value
            End If
            If (Resource_ID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Resource_ID,String)
            End If
            If (AppointmentTypeCd Is Nothing) Then
                Throw New System.ArgumentNullException("AppointmentTypeCd")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(AppointmentTypeCd,String)
            End If
            If (WICAppointmentTypeCd Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(WICAppointmentTypeCd,String)
            End If
            If (Subject Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Subject,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(OverBookAllowIn,Boolean)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(WalkInIn,Boolean)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(ExceedProcStandardIn,Boolean)
            If (ProcStandardReasonCd Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(ProcStandardReasonCd,String)
            End If
            If (Note Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Note,String)
            End If
            If (MaxStudentNr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(MaxStudentNr.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = System.DBNull.Value
            End If
            If (UpdatedMaxStudentNr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(UpdatedMaxStudentNr.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = System.DBNull.Value
            End If
            If (OverBookReason Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(OverBookReason,String)
            End If
            If (AppointmentStatusCd Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(AppointmentStatusCd,String)
            End If
            If (RescheduledReason Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(RescheduledReason,String)
            End If
            If (Stfp_ID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Stfp_ID.Value,System.Guid)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = System.DBNull.Value
            End If
            If (Org_ID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Org_ID.Value,System.Guid)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = System.DBNull.Value
            End If
            If (NEClass_ID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(NEClass_ID.Value,System.Guid)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = System.DBNull.Value
            End If
            If (AutoDialResult Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(AutoDialResult,String)
            End If
            If (AutoDialPhoneNr Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(AutoDialPhoneNr,String)
            End If
            If (AutoDialResponse Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(AutoDialResponse,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(InsertStfpID,System.Guid)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(InsertDt,Date)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(ModifyStfpID,System.Guid)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(ModifyDt,Date)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Cln_ID,System.Guid)
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(StartTime,System.DateTimeOffset)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(EndTime,System.DateTimeOffset)
            If (AutoDialFileDt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(AutoDialFileDt.Value,System.DateTimeOffset)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_ID,System.Guid)
            If (Original_BFam_ID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_BFam_ID.Value,System.Guid)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(32).Value = System.DBNull.Value
            End If
            If (Original_AppointmentTypeCd Is Nothing) Then
                Throw New System.ArgumentNullException("Original_AppointmentTypeCd")
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_AppointmentTypeCd,String)
            End If
            If (Original_WICAppointmentTypeCd Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(35).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Original_WICAppointmentTypeCd,String)
            End If
            If (Original_Subject Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(37).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Original_Subject,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Original_OverBookAllowIn,Boolean)
            Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Original_WalkInIn,Boolean)
            Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Original_ExceedProcStandardIn,Boolean)
            If (Original_ProcStandardReasonCd Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(42).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Original_ProcStandardReasonCd,String)
            End If
            If (Original_MaxStudentNr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Original_MaxStudentNr.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(44).Value = System.DBNull.Value
            End If
            If (Original_UpdatedMaxStudentNr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Original_UpdatedMaxStudentNr.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(46).Value = System.DBNull.Value
            End If
            If (Original_OverBookReason Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(48).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Original_OverBookReason,String)
            End If
            If (Original_AppointmentStatusCd Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(50).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Original_AppointmentStatusCd,String)
            End If
            If (Original_RescheduledReason Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(52).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Original_RescheduledReason,String)
            End If
            If (Original_Stfp_ID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Original_Stfp_ID.Value,System.Guid)
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(54).Value = System.DBNull.Value
            End If
            If (Original_Org_ID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Original_Org_ID.Value,System.Guid)
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(56).Value = System.DBNull.Value
            End If
            If (Original_NEClass_ID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Original_NEClass_ID.Value,System.Guid)
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(58).Value = System.DBNull.Value
            End If
            If (Original_AutoDialResult Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(60).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Original_AutoDialResult,String)
            End If
            If (Original_AutoDialPhoneNr Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(62).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Original_AutoDialPhoneNr,String)
            End If
            If (Original_AutoDialResponse Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(64).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_AutoDialResponse,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(65).Value = CType(Original_InsertStfpID,System.Guid)
            Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_InsertDt,Date)
            Me.Adapter.UpdateCommand.Parameters(67).Value = CType(Original_ModifyStfpID,System.Guid)
            Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_ModifyDt,Date)
            Me.Adapter.UpdateCommand.Parameters(69).Value = CType(Original_Cln_ID,System.Guid)
            Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Original_StartTime,System.DateTimeOffset)
            Me.Adapter.UpdateCommand.Parameters(71).Value = CType(Original_EndTime,System.DateTimeOffset)
            If (Original_AutoDialFileDt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(Original_AutoDialFileDt.Value,System.DateTimeOffset)
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(73).Value = System.DBNull.Value
            End If
            Dim previousConnectionState As System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal BFam_ID As System.Nullable(Of System.Guid),  _
                    ByVal Resource_ID As String,  _
                    ByVal AppointmentTypeCd As String,  _
                    ByVal WICAppointmentTypeCd As String,  _
                    ByVal Subject As String,  _
                    ByVal OverBookAllowIn As Boolean,  _
                    ByVal WalkInIn As Boolean,  _
                    ByVal ExceedProcStandardIn As Boolean,  _
                    ByVal ProcStandardReasonCd As String,  _
                    ByVal Note As String,  _
                    ByVal MaxStudentNr As System.Nullable(Of Integer),  _
                    ByVal UpdatedMaxStudentNr As System.Nullable(Of Integer),  _
                    ByVal OverBookReason As String,  _
                    ByVal AppointmentStatusCd As String,  _
                    ByVal RescheduledReason As String,  _
                    ByVal Stfp_ID As System.Nullable(Of System.Guid),  _
                    ByVal Org_ID As System.Nullable(Of System.Guid),  _
                    ByVal NEClass_ID As System.Nullable(Of System.Guid),  _
                    ByVal AutoDialResult As String,  _
                    ByVal AutoDialPhoneNr As String,  _
                    ByVal AutoDialResponse As String,  _
                    ByVal InsertStfpID As System.Guid,  _
                    ByVal InsertDt As Date,  _
                    ByVal ModifyStfpID As System.Guid,  _
                    ByVal ModifyDt As Date,  _
                    ByVal Cln_ID As System.Guid,  _
                    ByVal StartTime As System.DateTimeOffset,  _
                    ByVal EndTime As System.DateTimeOffset,  _
                    ByVal AutoDialFileDt As System.Nullable(Of System.DateTimeOffset),  _
                    ByVal Original_ID As System.Guid,  _
                    ByVal Original_BFam_ID As System.Nullable(Of System.Guid),  _
                    ByVal Original_AppointmentTypeCd As String,  _
                    ByVal Original_WICAppointmentTypeCd As String,  _
                    ByVal Original_Subject As String,  _
                    ByVal Original_OverBookAllowIn As Boolean,  _
                    ByVal Original_WalkInIn As Boolean,  _
                    ByVal Original_ExceedProcStandardIn As Boolean,  _
                    ByVal Original_ProcStandardReasonCd As String,  _
                    ByVal Original_MaxStudentNr As System.Nullable(Of Integer),  _
                    ByVal Original_UpdatedMaxStudentNr As System.Nullable(Of Integer),  _
                    ByVal Original_OverBookReason As String,  _
                    ByVal Original_AppointmentStatusCd As String,  _
                    ByVal Original_RescheduledReason As String,  _
                    ByVal Original_Stfp_ID As System.Nullable(Of System.Guid),  _
                    ByVal Original_Org_ID As System.Nullable(Of System.Guid),  _
                    ByVal Original_NEClass_ID As System.Nullable(Of System.Guid),  _
                    ByVal Original_AutoDialResult As String,  _
                    ByVal Original_AutoDialPhoneNr As String,  _
                    ByVal Original_AutoDialResponse As String,  _
                    ByVal Original_InsertStfpID As System.Guid,  _
                    ByVal Original_InsertDt As Date,  _
                    ByVal Original_ModifyStfpID As System.Guid,  _
                    ByVal Original_ModifyDt As Date,  _
                    ByVal Original_Cln_ID As System.Guid,  _
                    ByVal Original_StartTime As System.DateTimeOffset,  _
                    ByVal Original_EndTime As System.DateTimeOffset,  _
                    ByVal Original_AutoDialFileDt As System.Nullable(Of System.DateTimeOffset)) As Integer
            Return Me.Update(Original_ID, BFam_ID, Resource_ID, AppointmentTypeCd, WICAppointmentTypeCd, Subject, OverBookAllowIn, WalkInIn, ExceedProcStandardIn, ProcStandardReasonCd, Note, MaxStudentNr, UpdatedMaxStudentNr, OverBookReason, AppointmentStatusCd, RescheduledReason, Stfp_ID, Org_ID, NEClass_ID, AutoDialResult, AutoDialPhoneNr, AutoDialResponse, InsertStfpID, InsertDt, ModifyStfpID, ModifyDt, Cln_ID, StartTime, EndTime, AutoDialFileDt, Original_ID, Original_BFam_ID, Original_AppointmentTypeCd, Original_WICAppointmentTypeCd, Original_Subject, Original_OverBookAllowIn, Original_WalkInIn, Original_ExceedProcStandardIn, Original_ProcStandardReasonCd, Original_MaxStudentNr, Original_UpdatedMaxStudentNr, Original_OverBookReason, Original_AppointmentStatusCd, Original_RescheduledReason, Original_Stfp_ID, Original_Org_ID, Original_NEClass_ID, Original_AutoDialResult, Original_AutoDialPhoneNr, Original_AutoDialResponse, Original_InsertStfpID, Original_InsertDt, Original_ModifyStfpID, Original_ModifyDt, Original_Cln_ID, Original_StartTime, Original_EndTime, Original_AutoDialFileDt)
        End Function
    End Class
    
End Namespace
