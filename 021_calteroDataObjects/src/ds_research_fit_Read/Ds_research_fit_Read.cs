namespace caltero.DataObjects.ds_research_fit_Read
{
    // DataRow View of Research_data_Readings

    /// <summary>
    /// DataRow view of Research_data_Readings.
    /// </summary>
    public class Research_data_ReadingsRow
    {
        /// <summary>
        /// The wrapped row, set once by the constructor; every accessor below reads and writes
        /// through it, so this class holds no column values of its own.
        /// </summary>
        private C1.Data.C1DataRow _c1DataRow;

        /// <summary>
        ///Access to raw C1.Data.C1DataRow.
        /// </summary>
        internal Research_data_ReadingsRow(C1.Data.C1DataRow c1DataRow)
        {
            // No check happens here; callers inside the assembly must pass a row from the
            // Research_data_Readings view of ds_research_fit_Read, or the column indexes below
            // point at the wrong fields.
            _c1DataRow = c1DataRow;
        }

        /// <summary>
        /// Factory construct to link to C1.Data.C1DataRow.
        /// </summary>
        public static Research_data_ReadingsRow Obj(C1.Data.C1DataRow c1DataRow)
        {
            // A null row gives a null wrapper instead of an exception, so callers must null-check
            // the result.
            if (c1DataRow == null) return null;
            // Only a row whose full rowset name is ds_research_fit_Read / Research_data_Readings
            // is wrapped; a row from any other view or dataset yields null rather than a wrapper
            // with misaligned indexes.
            if (c1DataRow.CheckFullRowsetName("ds_research_fit_Read", "Research_data_Readings"))
                return new Research_data_ReadingsRow(c1DataRow);

            // Reached when the rowset name does not match; this is the same null a null input
            // gives, so the two cases cannot be told apart.
            return null;
        }

        /// <summary>
        ///Access to raw C1.Data.C1DataRow (for extensibility).
        /// </summary>
        public C1.Data.C1DataRow Row
        {
            // The same row instance the wrapper uses, so changes made through it show up in the
            // typed properties.
            get { return _c1DataRow;}
        }

        /// <summary>
        /// Returns "Research_data_Readings".
        /// </summary>
        public static string TableViewName
        {
            // Must match the rowset name checked in Obj.
            get { return "Research_data_Readings";}
        }

        /// <summary>
        /// Adapter for column AthleteKey.
        /// </summary>
        public int AthleteKey
        {
            // Index 0 must stay in step with the column order of the view. The value is cast
            // straight to int with no null path, so check IsAthleteKeyNull first when the column
            // may be empty.
            get { return (int) _c1DataRow.GetFieldValueNotNull(0);}
            // Writes by position; reordering the view's columns without updating these indexes
            // would write into another field.
            set { _c1DataRow.SetFieldValue(0, value);}
        }
                
        /// <summary>
        /// Return whether null.
        /// </summary>
        public bool IsAthleteKeyNull()
        {
            // Use this before reading AthleteKey, because the getter cannot return a null int.
            return _c1DataRow.IsFieldValueNull(0);
        }

        /// <summary>
        /// Set to null.
        /// </summary>
        public void SetAthleteKeyNull()
        {
            // This is the only way to clear the key, because the int setter cannot take null.
            _c1DataRow.SetFieldValueNull(0);
        }
               
        /// <summary>
        /// Return field name "AthleteKey".
        /// </summary>
        public static string FieldNameAthleteKey
        {
            // Returns the column name for name-based lookups; keep it equal to the column at index
            // 0.
            get { return "AthleteKey";}
        }

        /// <summary>
        /// Adapter for column ReadingEventKey.
        /// </summary>
        public int ReadingEventKey
        {
            // Index 1 holds ReadingEventKey; the unboxing cast to int fails if the stored type
            // differs.
            get { return (int) _c1DataRow.GetFieldValueNotNull(1);}
            set { _c1DataRow.SetFieldValue(1, value);}
        }
                
        /// <summary>
        /// Return whether null.
        /// </summary>
        public bool IsReadingEventKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(1);
        }

        /// <summary>
        /// Set to null.
        /// </summary>
        public void SetReadingEventKeyNull()
        {
            _c1DataRow.SetFieldValueNull(1);
        }
               
        /// <summary>
        /// Return field name "ReadingEventKey".
        /// </summary>
        public static string FieldNameReadingEventKey
        {
            get { return "ReadingEventKey";}
        }

        /// <summary>
        /// Adapter for column ReadingEventTakenKey.
        /// </summary>
        public int ReadingEventTakenKey
        {
            // Index 2 holds ReadingEventTakenKey; check IsReadingEventTakenKeyNull first when the
            // column may be empty.
            get { return (int) _c1DataRow.GetFieldValueNotNull(2);}
            set { _c1DataRow.SetFieldValue(2, value);}
        }
                
        /// <summary>
        /// Return whether null.
        /// </summary>
        public bool IsReadingEventTakenKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(2);
        }

        /// <summary>
        /// Set to null.
        /// </summary>
        public void SetReadingEventTakenKeyNull()
        {
            _c1DataRow.SetFieldValueNull(2);
        }
               
        /// <summary>
        /// Return field name "ReadingEventTakenKey".
        /// </summary>
        public static string FieldNameReadingEventTakenKey
        {
            get { return "ReadingEventTakenKey";}
        }

        /// <summary>
        /// Adapter for column AthleteName.
        /// </summary>
        public string AthleteName
        {
            // Index 3; check IsAthleteNameNull first, because this getter has no null path even
            // though string could hold null.
            get { return (string) _c1DataRow.GetFieldValueNotNull(3);}
            set { _c1DataRow.SetFieldValue(3, value);}
        }
                
        /// <summary>
        /// Return whether null.
        /// </summary>
        public bool IsAthleteNameNull()
        {
            return _c1DataRow.IsFieldValueNull(3);
        }

        /// <summary>
        /// Set to null.
        /// </summary>
        public void SetAthleteNameNull()
        {
            _c1DataRow.SetFieldValueNull(3);
        }
               
        /// <summary>
        /// Return field name "AthleteName".
        /// </summary>
        public static string FieldNameAthleteName
        {
            get { return "AthleteName";}
        }

        /// <summary>
        /// Adapter for column ReadingPlanName.
        /// </summary>
        public string ReadingPlanName
        {
            // Index 4 holds ReadingPlanName and is read the same way as the other string columns.
            get { return (string) _c1DataRow.GetFieldValueNotNull(4);}
            set { _c1DataRow.SetFieldValue(4, value);}
        }
                
        /// <summary>
        /// Return whether null.
        /// </summary>
        public bool IsReadingPlanNameNull()
        {
            return _c1DataRow.IsFieldValueNull(4);
        }

        /// <summary>
        /// Set to null.
        /// </summary>
        public void SetReadingPlanNameNull()
        {
            _c1DataRow.SetFieldValueNull(4);
        }
               
        /// <summary>
        /// Return field name "ReadingPlanName".
        /// </summary>
        public static string FieldNameReadingPlanName
        {
            get { return "ReadingPlanName";}
        }

        /// <summary>
        /// Adapter for column ReadingTimingDesc.
        /// </summary>
        public string ReadingTimingDesc
        {
            // Index 5 holds ReadingTimingDesc.
            get { return (string) _c1DataRow.GetFieldValueNotNull(5);}
            set { _c1DataRow.SetFieldValue(5, value);}
        }
                
        /// <summary>
        /// Return whether null.
        /// </summary>
        public bool IsReadingTimingDescNull()
        {
            return _c1DataRow.IsFieldValueNull(5);
        }

        /// <summary>
        /// Set to null.
        /// </summary>
        public void SetReadingTimingDescNull()
        {
            _c1DataRow.SetFieldValueNull(5);
        }
               
        /// <summary>
        /// Return field name "ReadingTimingDesc".
        /// </summary>
        public static string FieldNameReadingTimingDesc
        {
            get { return "ReadingTimingDesc";}
        }

        /// <summary>
        /// Adapter for column ReadingTypeDesc.
        /// </summary>
        public string ReadingTypeDesc
        {
            // Index 6 holds ReadingTypeDesc.
            get { return (string) _c1DataRow.GetFieldValueNotNull(6);}
            set { _c1DataRow.SetFieldValue(6, value);}
        }
                
        /// <summary>
        /// Return whether null.
        /// </summary>
        public bool IsReadingTypeDescNull()
        {
            return _c1DataRow.IsFieldValueNull(6);
        }

        /// <summary>
        /// Set to null.
        /// </summary>
        public void SetReadingTypeDescNull()
        {
            _c1DataRow.SetFieldValueNull(6);
        }
               
        /// <summary>
        /// Return field name "ReadingTypeDesc".
        /// </summary>
        public static string FieldNameReadingTypeDesc
        {
            get { return "ReadingTypeDesc";}
        }

        /// <summary>
        /// Adapter for column Reading Date From.
        /// </summary>
        public System.DateTime Reading_Date_From
        {
            // Index 7 is unboxed straight to DateTime, so an empty date must be detected with
            // IsReading_Date_FromNull, not by comparing against a default value.
            get { return (System.DateTime) _c1DataRow.GetFieldValueNotNull(7);}
            set { _c1DataRow.SetFieldValue(7, value);}
        }
                
        /// <summary>
        /// Return whether null.
        /// </summary>
        public bool IsReading_Date_FromNull()
        {
            return _c1DataRow.IsFieldValueNull(7);
        }

        /// <summary>
        /// Set to null.
        /// </summary>
        public void SetReading_Date_FromNull()
        {
            _c1DataRow.SetFieldValueNull(7);
        }
               
        /// <summary>
        /// Return field name "Reading Date From".
        /// </summary>
        public static string FieldNameReading_Date_From
        {
            // The column name contains spaces, unlike the property name; lookups by name must use
            // this string, not "Reading_Date_From".
            get { return "Reading Date From";}
        }

        /// <summary>
        /// Adapter for column Reading Date To.
        /// </summary>
        public System.DateTime Reading_Date_To
        {
            // Index 8 holds the end of the reading range; nothing here enforces that it falls
            // after Reading_Date_From.
            get { return (System.DateTime) _c1DataRow.GetFieldValueNotNull(8);}
            set { _c1DataRow.SetFieldValue(8, value);}
        }
                
        /// <summary>
        /// Return whether null.
        /// </summary>
        public bool IsReading_Date_ToNull()
        {
            return _c1DataRow.IsFieldValueNull(8);
        }

        /// <summary>
        /// Set to null.
        /// </summary>
        public void SetReading_Date_ToNull()
        {
            _c1DataRow.SetFieldValueNull(8);
        }
               
        /// <summary>
        /// Return field name "Reading Date To".
        /// </summary>
        public static string FieldNameReading_Date_To
        {
            // The column name contains spaces; use this string for name lookups.
            get { return "Reading Date To";}
        }

        /// <summary>
        /// Adapter for column ReadingValue.
        /// </summary>
        public decimal ReadingValue
        {
            // Index 9 is unboxed as decimal, and unboxing needs the exact type, so a stored double
            // would fail here.
            get { return (decimal) _c1DataRow.GetFieldValueNotNull(9);}
            set { _c1DataRow.SetFieldValue(9, value);}
        }
                
        /// <summary>
        /// Return whether null.
        /// </summary>
        public bool IsReadingValueNull()
        {
            return _c1DataRow.IsFieldValueNull(9);
        }

        /// <summary>
        /// Set to null.
        /// </summary>
        public void SetReadingValueNull()
        {
            _c1DataRow.SetFieldValueNull(9);
        }
               
        /// <summary>
        /// Return field name "ReadingValue".
        /// </summary>
        public static string FieldNameReadingValue
        {
            get { return "ReadingValue";}
        }

        /// <summary>
        /// Adapter for column ReadingTypeKey.
        /// </summary>
        public int ReadingTypeKey
        {
            // Index 10 is the last column of this view.
            get { return (int) _c1DataRow.GetFieldValueNotNull(10);}
            set { _c1DataRow.SetFieldValue(10, value);}
        }
                
        /// <summary>
        /// Return whether null.
        /// </summary>
        public bool IsReadingTypeKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(10);
        }

        /// <summary>
        /// Set to null.
        /// </summary>
        public void SetReadingTypeKeyNull()
        {
            _c1DataRow.SetFieldValueNull(10);
        }
               
        /// <summary>
        /// Return field name "ReadingTypeKey".
        /// </summary>
        public static string FieldNameReadingTypeKey
        {
            get { return "ReadingTypeKey";}
        }

        /// <summary>
        /// Relation accessor to Research_Ath_infoRow in "Research_Ath_info - Research_data_Readings".
        /// </summary>
        public Research_Ath_infoRow GetResearch_Ath_infoRow()
        {
            // The relation name must match the one declared in the dataset and the constant on
            // Research_Ath_infoRow; a reading with no athlete returns null here.
            C1.Data.C1DataRow rtn = _c1DataRow.GetParentRow("Research_Ath_info - Research_data_Readings");
            
            if (rtn == null) return null;
            // Built through the internal constructor with no rowset check, because the relation
            // already guarantees the parent view.
            return new Research_Ath_infoRow(rtn);
        }

    }
    
    // DataRow View of Research_Ath_info

    /// <summary>
    /// DataRow view of Research_Ath_info.
    /// </summary>
    public class Research_Ath_infoRow
    {
        /// <summary>
        /// Row of the athlete view in ds_research_fit_Read; this type is separate from the classes
        /// of the same name in the other namespaces.
        /// </summary>
        private C1.Data.C1DataRow _c1DataRow;

        /// <summary>
        ///Access to raw C1.Data.C1DataRow.
        /// </summary>
        internal Research_Ath_infoRow(C1.Data.C1DataRow c1DataRow)
        {
            // No validation happens here; Obj and the relation accessors are the checked entry
            // points.
            _c1DataRow = c1DataRow;
        }

        /// <summary>
        /// Factory construct to link to C1.Data.C1DataRow.
        /// </summary>
        public static Research_Ath_infoRow Obj(C1.Data.C1DataRow c1DataRow)
        {
            // A null row returns null.
            if (c1DataRow == null) return null;
            // Checks against ds_research_fit_Read only; a Research_Ath_info row from another
            // dataset is rejected.
            if (c1DataRow.CheckFullRowsetName("ds_research_fit_Read", "Research_Ath_info"))
                return new Research_Ath_infoRow(c1DataRow);

            return null;
        }

        /// <summary>
        ///Access to raw C1.Data.C1DataRow (for extensibility).
        /// </summary>
        public C1.Data.C1DataRow Row
        {
            get { return _c1DataRow;}
        }

        /// <summary>
        /// Returns "Research_Ath_info".
        /// </summary>
        public static string TableViewName
        {
            get { return "Research_Ath_info";}
        }

        /// <summary>
        /// Adapter for column AthleteKey.
        /// </summary>
        public int AthleteKey
        {
            // Index 0 holds AthleteKey; check IsAthleteKeyNull first when the column may be empty.
            get { return (int) _c1DataRow.GetFieldValueNotNull(0);}
            set { _c1DataRow.SetFieldValue(0, value);}
        }
                
        /// <summary>
        /// Return whether null.
        /// </summary>
        public bool IsAthleteKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(0);
        }

        /// <summary>
        /// Set to null.
        /// </summary>
        public void SetAthleteKeyNull()
        {
            _c1DataRow.SetFieldValueNull(0);
        }
               
        /// <summary>
        /// Return field name "AthleteKey".
        /// </summary>
        public static string FieldNameAthleteKey
        {
            get { return "AthleteKey";}
        }

        /// <summary>
        /// Adapter for column AthleteName.
        /// </summary>
        public string AthleteName
        {
            // Index 1 holds AthleteName; the getter has no null path.
            get { return (string) _c1DataRow.GetFieldValueNotNull(1);}
            set { _c1DataRow.SetFieldValue(1, value);}
        }
                
        /// <summary>
        /// Return whether null.
        /// </summary>
        public bool IsAthleteNameNull()
        {
            return _c1DataRow.IsFieldValueNull(1);
        }

        /// <summary>
        /// Set to null.
        /// </summary>
        public void SetAthleteNameNull()
        {
            _c1DataRow.SetFieldValueNull(1);
        }
               
        /// <summary>
        /// Return field name "AthleteName".
        /// </summary>
        public static string FieldNameAthleteName
        {
            get { return "AthleteName";}
        }

        /// <summary>
        /// Related Research_data_ReadingsRows in "Research_Ath_info - Research_data_Readings".
        /// </summary>
        public Research_data_ReadingsRow[] GetResearch_data_ReadingsRows()
        {
            // Uses the same relation name as
            // RelationNameResearch_Ath_info___Research_data_Readings; change both together.
            C1.Data.C1DataRow[] rtn = _c1DataRow.GetChildRows("Research_Ath_info - Research_data_Readings");
            
            // An athlete with no readings gives a zero-length array, never null.
            int cnt = rtn.Length;
            Research_data_ReadingsRow[] ob = new Research_data_ReadingsRow[cnt];
            
            for (int i = 0; i < cnt; i++)
            {
                // Each child is wrapped without a rowset check, because the relation fixes its
                // view. The order of the array follows the order GetChildRows returns.
                ob[i] = new Research_data_ReadingsRow(rtn[i]);
            }
            
            return ob;
            
        }
        
        //relationship names
        
        /// <summary>
        /// Return "Research_Ath_info - Research_data_Readings".
        /// </summary>
        public static string RelationNameResearch_Ath_info___Research_data_Readings
        {
            // Relation name shared with GetResearch_data_ReadingsRows and with the readings row's
            // parent accessor.
            get { return "Research_Ath_info - Research_data_Readings";}
        }

        /// <summary>
        /// Related Research_Data_FitnessScoreRows in "Research_Ath_info - Research_Data_FitnessScore".
        /// </summary>
        public Research_Data_FitnessScoreRow[] GetResearch_Data_FitnessScoreRows()
        {
            // The relation name must match
            // RelationNameResearch_Ath_info___Research_Data_FitnessScore.
            C1.Data.C1DataRow[] rtn = _c1DataRow.GetChildRows("Research_Ath_info - Research_Data_FitnessScore");
            
            // No fitness scores gives an empty array.
            int cnt = rtn.Length;
            Research_Data_FitnessScoreRow[] ob = new Research_Data_FitnessScoreRow[cnt];
            
            for (int i = 0; i < cnt; i++)
            {
                ob[i] = new Research_Data_FitnessScoreRow(rtn[i]);
            }
            
            return ob;
            
        }
        
        //relationship names
        
        /// <summary>
        /// Return "Research_Ath_info - Research_Data_FitnessScore".
        /// </summary>
        public static string RelationNameResearch_Ath_info___Research_Data_FitnessScore
        {
            // Keep this equal to the string passed to GetChildRows above.
            get { return "Research_Ath_info - Research_Data_FitnessScore";}
        }

    }
    
}
