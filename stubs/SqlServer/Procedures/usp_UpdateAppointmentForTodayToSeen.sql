-- Stand-in for SQL Server: procedure usp_UpdateAppointmentForTodayToSeen(@bfam_id, @stfp_id).
-- Marks the benefit family's appointments of today (StartTime on today's date) as seen:
-- AppointmentStatusCd = 'S' on the Appointment rows and on their AppointmentParticipant rows,
-- with ModifyDt now and, when @stfp_id is given, ModifyStfpID = @stfp_id (kept as it was when NULL).
UPDATE AppointmentParticipant
SET AppointmentStatusCd = 'S', ModifyStfpId = IFNULL(@stfp_id, ModifyStfpId), ModifyDt = GETDATE()
WHERE APT_Id IN (SELECT ID FROM Appointment
                 WHERE BFam_ID = @bfam_id AND substr(StartTime, 1, 10) = substr(GETDATE(), 1, 10));
UPDATE Appointment
SET AppointmentStatusCd = 'S', ModifyStfpID = IFNULL(@stfp_id, ModifyStfpID), ModifyDt = GETDATE()
WHERE BFam_ID = @bfam_id AND substr(StartTime, 1, 10) = substr(GETDATE(), 1, 10)
