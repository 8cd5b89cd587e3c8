using System;
using System.Text;
using System.Data;
using System.Data.Common;
using System.IO;
using System.Drawing;
using System.ComponentModel;
using System.ComponentModel.Design;
using System.ComponentModel.Design.Serialization;
using System.Windows.Forms;
using System.Resources;
using System.Reflection;
using System.Collections;
using C1.Util.Localization;
using C1.Win;
using C1.Data.Design;
using C1.Data.SchemaObjects;
using C1.Data.Express.InternalImpl;

namespace C1.Data.Express
{
	/// <summary>
	/// Represents a view of a table or stored procedure in a SQL Server database.
	/// </summary>
	[ToolboxBitmap(typeof(C1ExpressTable)), DesignerSerializer("C1.Data.Design.SchemaDefCodeDomSerializer, C1.Data.Design", typeof(CodeDomSerializer)), Designer("C1.Data.Express.Designers.C1ExpressTableComponentDesigner, C1.Data.Design"), LicenseProvider(typeof(ProviderInfo))]
	public class C1ExpressTable : BaseDataTableSource, System.ComponentModel.ISupportInitialize, IExpressTable, IProviderInfoOwner, IProviderInfoOwner2
	{
		/// <summary>
		/// Used only for Cohost desinger support.
		/// Doesn't include tables added to forms via code or with a parent other than the Form.
		/// </summary>
		internal static ArrayList _tablesOnForms;

		private License _license = null;

		private string _info = "none";
		private C1ExpressConnection _expressConnection;
		private C1ExpressConnection _nonInlineExpressConnection;
		private DataAccessModeEnum _dataAccessMode;
		private bool _readOnly = false;
		private bool _userReadOnly = false;
		private C1ExpressFieldCollection _expressFields;
		private bool _tableNameChanged = false;
		private string _schemaTableName = "";
		private string _viewID = "";
		private CommandTypeEnum _selectCommandType = CommandTypeEnum.Text;
		private bool _allowAddNew = true;
		private bool _allowDelete = true;
		private string _fillFilter = "";
		private string _fillSort = "";
		private Bitmap _dummyImage = new Bitmap(1, 1);
		private bool _initCompleted = true; 
		private IDbDataAdapter _dataAdapter;
		private Assembly _caller = Assembly.GetCallingAssembly();

		Assembly IProviderInfoOwner.Caller
		{
			get
			{
				return _caller;
			}
		}

		string IProviderInfoOwner2.Info
		{
			get
			{
				return _info;
			}
		}

		/// <summary>
		/// Default constructor.
		/// </summary>
		public C1ExpressTable()
		{
			// The license is validated before construction. Dispose releases it.
			_license = System.ComponentModel.LicenseManager.Validate(typeof(C1ExpressTable), this);
			Construct(null);
		}

		private void Construct(string connectionString)
		{
			_expressConnection = new C1ExpressConnection(connectionString, this);
			_nonInlineExpressConnection = _expressConnection;
			_expressFields = new C1ExpressFieldCollection(this);
			DiagramEntityName = InternalImpl.C1ExpressServices.DefaultTableName;
			_expressConnection.AddExpressTable(this);
			DataSet = _expressConnection.DataSet;
			DataSet.RefreshDiagramSession();
		}

		/// <summary>
		/// Constructor with additional information.
		/// </summary>
		/// <param name="info">The information passed to the connection.</param>
		[EditorBrowsable(EditorBrowsableState.Never)]
		protected C1ExpressTable(string info)
		{
			_info = info;
			_license = System.ComponentModel.LicenseManager.Validate(typeof(C1ExpressTable), this);
			Construct(info);
		}

		#region Public members

		/// <summary>
		/// Shows the About box for the component.
		/// </summary>
		[ EditorBrowsable(EditorBrowsableState.Never) ]
		public override void ShowAboutBox()
		{
			ProviderInfo.ShowAboutBox(this);
			return;
		}

		/// <summary>
		/// Releases the unmanaged resources used by the C1ExpressTable component and optionally
		/// releases the managed resources.
		/// </summary>
		/// <param name="disposing">true to release both managed and unmanaged resources; false
		/// to release only unmanaged resources.
		/// </param>
		protected override void Dispose(bool disposing)
		{
			if(disposing)
			{
				// The type is used as the lock because _tablesOnForms is static and shared by
				// every instance.
				lock (typeof(C1ExpressTable))
				{
					if (_tablesOnForms != null && _tablesOnForms.Contains(this))
					{
						_tablesOnForms.Remove(this);
					}
					// At design time, views that still point at this table are detached so they do
					// not keep a reference to a disposed component.
					if (this.DesignMode && C1ExpressView._expressTableViews!=null)
					{
						foreach(C1ExpressView v in C1ExpressView._expressTableViews)
						{
							if (v.ExpressTable == this)
							{
								v.SetExpressTable(null);
							}
						}
					}
				}
				// Only the inline connection is disposed. An external ConnectionComponent belongs
				// to its own owner and is not disposed here.
				_nonInlineExpressConnection.Dispose();

				if(_license != null)
				{
					_license.Dispose();
				}
				_license = null;
			}
			base.Dispose(disposing);
		}

		/// <summary>
		/// Refresh fields of the table.
		/// </summary>
		protected override void RefreshStructure()
		{
			if (_expressConnection != null)
			{
				_expressConnection.RefreshDataSet();
			}
			ResetViewName();
			SetExpressFields();

			base.RefreshStructure();
		}

		/// <summary>
		/// Called to get child rows for master-detail binding.
		/// </summary>
		/// <param name="row"></param>
		/// <param name="list"></param>
		/// <param name="relationName"></param>
		protected override void OnGetChildRows(C1DataRow row, ref ArrayList list, string relationName)
		{
			if (_expressConnection != null)
				_expressConnection.GetChildRows(row, ref list, relationName);
		}

		/// <summary>
		/// Called to get parent row for master-detail binding.
		/// </summary>
		/// <param name="row"></param>
		/// <param name="relationName"></param>
		/// <returns></returns>
		protected override C1DataRow OnGetParentRow(C1DataRow row, string relationName)
		{
			if (_expressConnection != null)
				return _expressConnection.GetParentRow(row, relationName);
			return null;
		}

		/// <summary>
		/// Returns an instance of CurrentRowChangedEventArgs class.
		/// </summary>
		/// <param name="forPosChanged">Position Changed or Current Changed</param>
		/// <param name="changeType"></param>
		/// <param name="changeRowNo"></param>
		/// <param name="dataMember"></param>
		/// <returns></returns>
		protected override CurrentRowChangedEventArgs GetCurrentRowChangedEventArgs(bool forPosChanged, ListChangedType changeType, int changeRowNo, string dataMember)
		{
			string tableName = "";
			string viewName = "";
			TableView tableView = TableView;
			if (tableView != null)
			{
				viewName = tableView.Name;
				tableName = tableView.TableName;
			}

			return BaseDataSourceComponent.GetCurrentRowChangedEventArgs(
				forPosChanged,
				changeType,
				changeRowNo,
				CurrencyManager,
				tableName,
				viewName,
				dataMember);
		}
		/// <summary>
		/// Gets resource text.
		/// </summary>
		/// <param name="resources">The resource that has been loaded.</param>
		/// <param name="schemaDefName">The key used to refer to a resource.</param>
		/// <param name="container">The container which wants to get resource.</param>
		/// <returns>The resource text.</returns>
		[EditorBrowsable(EditorBrowsableState.Never)]
		public virtual string GetSchemaFromResources(ResourceManager resources, string schemaDefName, object container)
		{
			return (string)resources.GetObject(schemaDefName + ".SerializedSchemaXML");
		}

		/// <summary>
		/// Gets schema.
		/// </summary>
		/// <param name="resources">The resource that has been loaded.</param>
		/// <param name="schemaDefName">The key used to refer to a resource.</param>
		/// <param name="container">The container which wants to get resource.</param>
		/// <returns>The Schema.</returns>
		[EditorBrowsable(EditorBrowsableState.Never)]
		public virtual C1.Data.SchemaObjects.Schema GetSchemaFromResources2(ResourceManager resources, String schemaDefName, object container)
		{
			return (C1.Data.SchemaObjects.Schema)resources.GetObject(schemaDefName + ".SerializedSchema");
		}

		/// <summary>
		/// Signals to the C1ExpressTable object that initialization is starting at runtime.
		/// </summary>
		[EditorBrowsable(EditorBrowsableState.Never)]
		public void BeginInit()
		{
			this.InitBegin();
			_initCompleted = false;
			// Only the inline connection is owned by this table. A shared connection component
			// manages its own init cycle.
			if (_expressConnection == _nonInlineExpressConnection)
				_expressConnection.BeginInit();
		}


		/// <summary>
		/// Signals to the ExpressTable object that the initialization process has completed.
		/// </summary>
		[EditorBrowsable(EditorBrowsableState.Never)]
		public void EndInit()
		{
			if (_expressConnection == _nonInlineExpressConnection)
				_expressConnection.EndInit();

			this.InitEnd();

			// Once every table view in the schema has a registered C1ExpressTable, meaning this is
			// the last table on the connection to finish init, the pending Force64 mismatch is
			// processed exactly once per connection.
			if (_expressConnection.ExpressTablesArray.Count == ExpressConnection.Schema.DataSetDefs[0].TableViews.Count 
				&& _expressConnection.Force64MismatchProcessed==false )
			{
				_expressConnection.ProcessForce64Mismatch();
			}

			_initCompleted = true;			
			// Loading from serialized state is not a user edit, so the schema is marked
			// unmodified.
			ExpressConnection.Schema.IsModified = false;
		}

		internal void SetCompositeTable(SchemaObjects.CompositeTable compositeTable)
		{
			C1.Data.Express.InternalImpl.C1ExpressServices.RefreshTableView(this, compositeTable);

			if (this.TableView.Table != compositeTable)
			{
				this.TableView.Table = compositeTable;
			}

			_schemaTableName = compositeTable.Name;

			ResetViewName();
			SetExpressFields();

			C1.Data.Express.InternalImpl.C1ExpressServices.RemoveUnusedSchemaElements(ExpressConnection);
		}

		internal void SetDiagramEntityName(string newName)
		{
			this.DiagramEntityName = newName;
		}

		internal void SetSchemaTableNameAndDiagramEntityName(string newSchemaTableName, string newName)
		{
			_schemaTableName = newSchemaTableName;
			SetDiagramEntityName(newName);
		}

		internal void SetExpressFields()
		{
			// Fields are rebuilt from scratch from the current table view. With no schema table,
			// the view's fields are also cleared and the collection stays empty.
			Fields.ClearInternal();

			SchemaObjects.Table table = ExpressConnection.Schema.Tables[_schemaTableName];
			SchemaObjects.TableView view = TableView;

			if (table == null)
			{
				if (view != null)
				{
					view.Fields.Clear();
				}
				return;
			}
			else
			{
				C1.Data.Express.InternalImpl.C1ExpressServices.RefreshTableView(this, null);
			}

			// Each C1ExpressField is created with this table as owner, and its constructor is
			// relied on to add it to Fields; the return value is not kept.
			for (int i = 0; i < view.Fields.Count; i++)
			{
				C1ExpressField field = new C1ExpressField(this);
				field.SetTableViewField(view.Fields[i]);
			}

			// A user-supplied adapter receives the table's column mappings. It is attached to the
			// DbTable only at run time, so design time never fills through it.
			if (_dataAdapter != null)
			{
				DbTable dbTable = table as DbTable;
				if (dbTable != null)
				{
					DesignTimeHelper.UpdateAdapterTableMappings(_dataAdapter, dbTable);
					if (!DesignMode)
					{
						dbTable.DataAdapter = _dataAdapter;
					}
				}
			}
		}

		internal void ResetViewName()
		{
			// A TableName the user set explicitly is never overwritten by the automatic naming.
			if (_tableNameChanged)
			{
				return;
			}
			string newName = "";
			if (this.IsSqlTable)
			{
				newName = "SqlTable";
			} 
			else if (this.IsCompositeTable)
			{
				newName = "CompositeTable";
			} 
			else
			{
				newName = DbTableName;
				newName = InternalImpl.C1ExpressServices.MakeValidTableName(newName);
			}
			
			SchemaObjects.TableView tableView = TableView;
			if(tableView != null)
			{
				// The name is made unique among the diagram's views. For example, "Orders" may
				// become "Orders_1" when "Orders" is already taken, and the view itself is
				// excluded from the check.
				newName = SchemaObjects.Schema.GetUniqueName(tableView.Diagram.TableViews, newName + "_", newName, tableView);
				tableView.Name = newName;
				DiagramEntityName = newName;
			}
		}

		private void SetSqlTable(String selectSqlString)
		{
			SchemaObjects.DbTable dbTable = C1.Data.Express.InternalImpl.C1ExpressServices.RefreshSqlTable(this, selectSqlString, false);
			dbTable.SelectCommandText = selectSqlString; 
	
			C1.Data.Express.InternalImpl.C1ExpressServices.RefreshTableView(this, dbTable);

			// An empty command text skips the field re-import and only resets the view and fields.
			if(selectSqlString.Length != 0)
			{
				// At design time, and only for connection strings that are not custom, the user is
				// asked before fields are retrieved. A failure is reported in a dialog rather than
				// thrown.
				if(HasFieldsInfo && this.DesignMode)
				{
					System.Windows.Forms.DialogResult result = System.Windows.Forms.DialogResult.Yes;
					result = MessageBox.Show(
						C1Localizer.GetString("C1ExpressDbTableFilter.FieldsExceedLimitPrompt"),
						C1Localizer.GetString("C1ExpressDbTableFilter.FieldsExceedLimitCaption"),
						System.Windows.Forms.MessageBoxButtons.YesNo,
						System.Windows.Forms.MessageBoxIcon.Question);

					if (result == System.Windows.Forms.DialogResult.Yes)
					{
						try
						{
							C1.Data.Express.InternalImpl.C1ExpressServices.RefreshSqlTable(this, null, true);
							C1.Data.Express.InternalImpl.C1ExpressServices.RetrieveFields(this);
						}
						catch
						{
							MessageBox.Show(
								C1Localizer.GetString("C1ExpressDbTableFilter.Error"),
								C1Localizer.GetString("C1ExpressDbTableFilter.FieldsExceedLimitCaption"),
								System.Windows.Forms.MessageBoxButtons.OK,
								System.Windows.Forms.MessageBoxIcon.Warning);
						}
					}
				}
				else if (!DesignMode)
				{
					C1.Data.Express.InternalImpl.C1ExpressServices.RefreshSqlTable(this, null, true);
					C1.Data.Express.InternalImpl.C1ExpressServices.RetrieveFields(this);
				}
			}

			ResetViewName();
			SetExpressFields();
			C1.Data.Express.InternalImpl.C1ExpressServices.RemoveUnusedSchemaElements(_expressConnection);
			// Keep the user adapter's select command in step with the command text and command
			// type.
			if (this.DataAdapter != null && this.DataAdapter.SelectCommand != null)
			{
				this.DataAdapter.SelectCommand.CommandText = selectSqlString;
				this.DataAdapter.SelectCommand.CommandType = _selectCommandType == CommandTypeEnum.StoredProcedure ? CommandType.StoredProcedure : CommandType.Text;
			}
		}

		#endregion Public members

		#region Events

		/// <summary>
		/// Fired before the table is filled with data.
		/// </summary>
		[LocDescription("C1ExpressTable.BeforeFill", "Fired before the table is filled with data."), LocCategory("Fill")]
		public event FillEventHandler BeforeFill;

		/// <summary>
		/// Fired after the table has been filled with data.
		/// </summary>
		[LocDescription("C1ExpressTable.AfterFill", "Fired after the table has been filled with data."), LocCategory("Fill")]
		public event FillEventHandler AfterFill;

		/// <summary>
		/// Fired when errors occur in an attempt to update the database when the end user leaves a modifies row.
		/// </summary>
		[LocDescription("C1ExpressTable.UpdateError", "Fired when errors occur in an attempt to update the database when the end user leaves a modifies row."), LocCategory("ErrorHandling")]
		public new event C1.Data.ErrorEventHandler UpdateError
		{
			add
			{
				base.UpdateErrorEventField += value;
			}
			remove
			{
				base.UpdateErrorEventField -= value;
			}
		}

		/// <summary>
		/// Fired before generating the SQL SELECT statement for fetching table data from the database.
		/// </summary>
		[LocDescription("C1ExpressTable.BeforeGenerateSql", "Fired before generating the SQL SELECT statement for fetching table data from the database."), LocCategory("Fill")]
		public event ExpressGenerateSqlEventHandler BeforeGenerateSql;

		/// <summary>
		/// Fired after generating the SQL SELECT statement for fetching table data from the database.
		/// </summary>
		[LocDescription("C1ExpressTable.AfterGenerateSql", "Fired after generating the SQL SELECT statement for fetching table data from the database."), LocCategory("Fill") ]
		public event ExpressGenerateSqlEventHandler AfterGenerateSql;

		/// <summary>
		/// Fired before modifications made to a row are commited to the database.
		/// </summary>
		[LocDescription("C1ExpressTable.BeforeUpdateRow", "Fired before modifications made to a row are commited to the database."), LocCategory("Update")]
		public event RowUpdateEventHandler BeforeUpdateRow;

		/// <summary>
		/// Fired after modifications made to a row are commited to the database.
		/// </summary>
		[LocDescription("C1ExpressTable.AfterUpdateRow", "Fired after modifications made to a row are commited to the database."), LocCategory("Update")]
		public event RowUpdateEventHandler AfterUpdateRow;

		/// <summary>
		/// Fires the BeforeFill event.
		/// </summary>
		/// <param name="e"></param>
		protected internal virtual void OnBeforeFill(FillEventArgs e)
		{
			// Applying the property values to the view below must not mark the schema dirty, so
			// the IsModified flag is saved here and restored at the end.
			bool isModified = ExpressConnection.Schema.IsModified;
			TableView view = this.TableView;
			int filterIndex = -1;
			if(view != null)
			{
				view.DataAccessMode = _dataAccessMode;
				view.ReadOnly = _readOnly;
				view.UserReadOnly = _userReadOnly;
				if(view.Table != null && this.IsSqlTable)
				{
					view.Table.ReadOnly = _readOnly;
				}
				view.AllowAddNew = _allowAddNew;
				view.AllowDelete = _allowDelete;
				view.FillSort = _fillSort;
				// FillFilter is appended to the caller's filter list. The index of the added
				// condition is kept so it can be removed again if a handler changes the list.
				filterIndex = prepareFilter(e.Filter);
			}
			if(BeforeFill != null)
			{
				BeforeFill(this, e);
				// Handlers may change FillFilter or FillSort. The condition added earlier is taken
				// out and re-added from the current values, so the list never holds a stale or
				// duplicate condition. That RemoveAt relies on the handler not having reordered
				// the list ahead of that index.
				if (filterIndex != -1)
					e.Filter.RemoveAt(filterIndex);
				filterIndex = prepareFilter(e.Filter);
				view.FillSort = _fillSort;
			}
			ExpressConnection.Schema.IsModified = isModified;
		}

		/// <summary>
		/// Adds a condition for FillFilter on this view unless an identical one is already there.
		/// Returns the index of the added condition, or -1 when none was added because FillFilter
		/// is empty or the condition already exists.
		/// </summary>
		private int prepareFilter(SchemaObjects.FilterConditions filter)
		{
			if (_fillFilter.Length == 0)
				return -1;
			TableView view = TableView;
			int conditionIndex = -1;
			bool hasCondition = false;
			foreach(SchemaObjects.FilterCondition c in filter)
			{
				if(c.TableView == view && c.ConditionText == _fillFilter)
				{
					hasCondition = true;
					break;
				}
			}
			if(!hasCondition)
			{
				// The new condition is appended, so its index equals the count before the Add.
				conditionIndex = filter.Count; 
				filter.Add(new FilterCondition(view, _fillFilter));
			}
			return conditionIndex;
		}

		/// <summary>
		/// Fires the AfterFill event.
		/// </summary>
		/// <param name="e"></param>
		internal void OnAfterFill(FillEventArgs e)
		{
			if(AfterFill != null)
			{
				AfterFill(this, e);
			}
		}

		/// <summary>
		/// Fires the UpdateError event.
		/// </summary>
		/// <param name="e"></param>
		internal bool CallUpdateError(Exception e)
		{
			return this.OnUpdateError(e);
		}

		/// <summary>
		/// Fires the BeforeGenerateSql event.
		/// </summary>
		/// <param name="e"></param>
		internal void OnBeforeGenerateSql(ExpressGenerateSqlEventArgs e)
		{
			if(BeforeGenerateSql != null)
			{
				BeforeGenerateSql(this, e);
			}
		}
		/// <summary>
		/// Fires the AfterGenerateSql event.
		/// </summary>
		/// <param name="e"></param>
		internal void OnAfterGenerateSql(ExpressGenerateSqlEventArgs e)
		{
			if(AfterGenerateSql != null)
			{
				AfterGenerateSql(this, e);
			}
		}
		/// <summary>
		/// Fires the BeforeUpdateRow event.
		/// </summary>
		/// <param name="e"></param>
		internal void OnBeforeUpdateRow(RowUpdateEventArgs e)
		{
			if(BeforeUpdateRow != null)
			{
				BeforeUpdateRow(this, e);
			}
		}
		/// <summary>
		/// Fires the AfterUpdateRow event.
		/// </summary>
		/// <param name="e"></param>
		internal void OnAfterUpdateRow(RowUpdateEventArgs e)
		{
			if(AfterUpdateRow != null)
			{
				AfterUpdateRow(this, e);
			}
		}

		private void expressDataSet_CurrentRowChanged(object sender, CurrentRowChangedEventArgs e)
		{
			// The data set raises this for every table. Only events whose table name matches this
			// table's name, compared case-insensitively, are forwarded.
			if (string.Compare(e.TableName, DbTableName, true) == 0)
				OnCurrentRowChanged(e);
		}

		#endregion Events
					
		#region Properties

		/// <summary>
		/// Gets the C1ExpressionConnection component for this table.
		/// </summary>
		[LocDescription("C1ExpressTable.ExpressConnection", "Gets the C1ExpressionConnection component for this table."), Browsable(false), LocCategory("Data") ]
		public C1ExpressConnection ExpressConnection
		{
			get
			{
				return _expressConnection;
			}
		}

		internal C1ExpressConnection NonInlineExpressConnection
		{
			get
			{
				return _nonInlineExpressConnection;
			}
		}

		/// <summary>
		/// Gets or sets the C1ExpressionConnection component this table is attached to.
		/// </summary>
		[LocDescription("C1ExpressTable.ConnectionComponent", "Gets or sets the C1ExpressionConnection component this table is attached to."), LocCategory("Data")]
		public C1ExpressConnection ConnectionComponent
		{
			get
			{

				// Returns a component only when an external connection is in use. The inline
				// connection is reported as null.
				if (_expressConnection != _nonInlineExpressConnection)
				{
					return _expressConnection;
				}

				return null;
			}
			set
			{
				if(_expressConnection == value)
					return;

				// Capture the table before the connection is swapped: after the swap,
				// ExpressConnection.Schema is the new connection's schema and the old table can no
				// longer be looked up there.
				Table openTable = ExpressConnection.Schema.Tables[_schemaTableName];
				C1ExpressConnection oldConnection = _expressConnection;
				bool hasOpenTableView = false;
				SchemaObjects.TableView fakeView = null;
				SchemaObjects.Table openedTable = null;

				SchemaObjects.Schema newSchema = (value == null) ? _nonInlineExpressConnection.Schema : value.Schema;
				SchemaObjects.ConnectionTypeEnum cType = (value == null) ? SchemaObjects.ConnectionTypeEnum.RDAC : value.ConnectionType;

				// The schema is copied into the new connection only once initialization is
				// complete. During BeginInit/EndInit the serialized schema supplies the structure,
				// so no database access happens here.
				if(_initCompleted)
				{
					SchemaImporter schemaImporter = new SchemaImporter(newSchema, cType);
					ArrayList keepSourceTables = new ArrayList();
					// A plain database table is re-imported from the new connection so that its
					// column metadata matches that database. A SQL table, or a switch back to the
					// inline connection, copies the existing definition as it is.
					if (openTable  is SchemaObjects.DbTable)
					{
						if (value != null && !this.IsSqlTable)
						{
							keepSourceTables.Add(openTable.Name);
							schemaImporter.Open(value.ConnectionString, false, keepSourceTables);
							openedTable = C1.Data.Express.InternalImpl.C1ExpressServices.RefreshSimpleTable(newSchema, schemaImporter, _schemaTableName, this.TableView);
						}
						else
						{
							openedTable = C1.Data.Express.InternalImpl.C1ExpressServices.CopyTable(openTable, newSchema);
						}
						hasOpenTableView = openedTable != null;
					}
					else if (openTable is SchemaObjects.CompositeTable)
					{
						SchemaObjects.CompositeTable compositeTable = openTable as SchemaObjects.CompositeTable;
						hasOpenTableView = true;
						if (value != null)
						{
							// Every source table used by the composite table must exist on the new
							// connection. If any one fails to import, the whole view is dropped
							// and the fields are cleared below.
							for(int i=0; i<compositeTable.CompositeTableDef.TableViews.Count; i++)
							{
								keepSourceTables.Add(compositeTable.CompositeTableDef.TableViews[i].Name);
							}
							schemaImporter.Open(value.ConnectionString, false, keepSourceTables);

							for(int i=0; i<compositeTable.CompositeTableDef.TableViews.Count; i++)
							{
								SchemaObjects.Table openedInnerTable = null;
								string sourceTableName = compositeTable.CompositeTableDef.TableViews[i].Table.Name;
								openedInnerTable = C1.Data.Express.InternalImpl.C1ExpressServices.RefreshSimpleTable(newSchema, schemaImporter, 
									sourceTableName, compositeTable.CompositeTableDef.TableViews[i]);
								if (openedInnerTable == null)
								{
									hasOpenTableView = false;
									break;
								}
							}
							if(hasOpenTableView)
							{
								openedTable = C1.Data.Express.InternalImpl.C1ExpressServices.CopyTable(openTable, newSchema);
							}
						}
						else
						{
							openedTable = C1.Data.Express.InternalImpl.C1ExpressServices.CopyTable(openTable, newSchema);
						}
					}
					
					if (hasOpenTableView)
					{
						// A temporary view in the new schema holds the current view's settings
						// until this table is re-attached to the new connection. It is removed
						// from the diagram once those settings have been copied into the real
						// view.
						fakeView = new SchemaObjects.TableView(newSchema.DataSetDefs[0] as Diagram, null);

						C1.Data.Express.InternalImpl.C1ExpressServices.CopyTableView(TableView, fakeView, openedTable);
					}
				}

				// Detach from the old connection before attaching to the new one, so this table is
				// registered with exactly one connection at a time.
				if (_expressConnection != null)
					_expressConnection.RemoveExpressTable(this);

				_expressConnection = value;
				
				// A null connection means fall back to the table's own inline connection.
				// ExpressConnection is therefore never null after this point.
				if(_expressConnection == null)
				{
					_expressConnection = _nonInlineExpressConnection;
				}
				if(_expressConnection != null)
				{
					_expressConnection.AddExpressTable(this);
				}
				// Rebinding the DataSet moves the CurrentRowChanged subscription to the new
				// connection's data set.
				this.DataSet = _expressConnection.DataSet;
				if (hasOpenTableView)
				{
					SchemaObjects.TableView newTableView = TableView;

					if(openTable is SchemaObjects.DbTable)
					{
						C1.Data.Express.InternalImpl.C1ExpressServices.CopyTableView(fakeView, newTableView);
					}
					else
					{
						C1.Data.Express.InternalImpl.C1ExpressServices.CopyTableView(fakeView, newTableView);
						SetCompositeTable(openedTable as SchemaObjects.CompositeTable);
					}

					// Remove the temporary view from the diagram. IndexOf returns -1 if it has
					// already gone, so this step is skipped in that case.
					int viewIndex = newSchema.DataSetDefs[0].TableViews.IndexOf(fakeView);
					if(viewIndex > -1)
					{
						fakeView.Diagram.TableViews.RemoveAt(viewIndex);
					}
					
					if (openedTable != null)
					{
						_schemaTableName = openedTable.Name;
					}
					SetExpressFields();
				}
				else if (this._initCompleted)
				{
					this.TableView.Fields.Clear();
					Fields.Clear(); // need this for the field collection
					_schemaTableName = "";
				}

				// Schema elements on the old connection that no other table uses are removed only
				// after this table has left that connection.
				if (_initCompleted)
				{
					C1.Data.Express.InternalImpl.C1ExpressServices.RemoveUnusedSchemaElements(oldConnection);
				}
			}
		}

		/// <summary>
		/// Gets or sets the name of the table as it appears to data bound controls.
		/// </summary>
		[ DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), 
		LocDescription("C1ExpressTable.TableName", "Gets or sets the name of the table as it appears to data bound controls."), LocCategory("Data")]
		public string TableName
		{
			get 
			{
				if( TableView != null || _tableNameChanged)
					return DiagramEntityName;
				else
					return "";
			}
			set
			{
				// Names clashing with another view are rejected once init is complete. During init
				// the serialized name is accepted as it is.
				string uniqueName = SchemaObjects.Schema.GetUniqueName(ExpressConnection.Schema.DataSetDefs[0].TableViews, value + "_", value, this.TableView);
				if (uniqueName != value && _initCompleted)
				{
					throw new System.Exception(C1Localizer.GetString("C1ExpressTable.ViewNameExists"));
				}
				
				if(value.Trim().Length == 0)
				{
					// At design time a blank name returns to the automatic name derived from the
					// database table. Otherwise a blank name is an error.
					if (DesignMode && DbTableName.Length != 0)
					{
						_tableNameChanged = false;
						ResetViewName();
						return;
					}
					else
					{
						throw new System.Exception(C1Localizer.GetString("C1ExpressTable.ViewNameNotEmpty"));
					}
				}
				_tableNameChanged = true;

				TableView.Name = value;
				this.DiagramEntityName = value;
			}
		}

		/// <summary>
		/// Gets the full name of the containing form.
		/// </summary>
		[ EditorBrowsable(EditorBrowsableState.Never), Browsable(false) ]
		public string FullComponentName
		{
			get
			{
				// At design time the name is qualified with the first sited Form in the container,
				// for example "Form1.table1". Otherwise the stored view ID is returned.
				if(DesignMode && Site != null)
				{
					string parentName="";
					IDesignerHost host = Site.GetService(typeof(IDesignerHost)) as IDesignerHost;
					if(host != null)
					{
						IContainer container = host.Container;
						if(container != null)
						{
							for(int i=0; i<container.Components.Count; i++)
							{
								IComponent comp = container.Components[i];
								if(comp is System.Windows.Forms.Form && comp.Site != null)
								{
									parentName = comp.Site.Name;
									break;
								}
							}
						}
					}
					string name = Site.Name;
					if(parentName.Length != 0)
					{
						name = parentName + "." + name;
					}
					return name;
				}
				else
				{
					return _viewID;
				}
			}
			// Setting the ID also registers the table in the static list used for designer
			// support. The list is created on first use and never holds duplicates.
			set
			{
				_viewID = value;
				lock (typeof(C1ExpressTable))
				{
					if (_tablesOnForms == null)
					{
						_tablesOnForms = new ArrayList();
					}
					if (!_tablesOnForms.Contains(this))
					{
						_tablesOnForms.Add(this);
					}
				}
			}
		}

		/// <summary>
		/// Gets or sets a DataAccessModeEnum value specifying static (everything fetch into memory) or virtual (fetch by segments, for a large data set) mode of operation.
		/// </summary>
		[ DefaultValue(DataAccessModeEnum.Static), LocDescription("C1ExpressTable.DataAccessMode", "Gets or sets a DataAccessModeEnum value specifying static (everything fetch into memory) or virtual (fetch by segments, for a large data set) mode of operation."), LocCategory("Data")]
		public DataAccessModeEnum DataAccessMode
		{
			get
			{
				return _dataAccessMode;
			}
			set
			{
				_dataAccessMode = value;
			}
		}
		/// <summary>
		/// Gets or sets a value indicating whether changes to the rows of this table are allowed.
		/// </summary>
		[ DefaultValue(false), LocDescription("C1ExpressTable.ReadOnly", "Gets or sets a value indicating whether changes to the rows of this table are allowed."), LocCategory("Data")]
		public bool ReadOnly
		{
			get
			{
				return _readOnly;
			}
			set
			{
				_readOnly = value;
				// At design time only the field is stored. The view picks up the value in
				// OnBeforeFill.
				if(!this.DesignMode)
				{
					SchemaObjects.TableView currentView = this.TableView;
					if(currentView != null)
					{
						currentView.ReadOnly = _readOnly;
					}
				}
			}
		}
		/// <summary>
		/// Gets or sets a value indicating whether changes to the rows of this table using bound controls are allowed.
		/// </summary>
		[ DefaultValue(false), LocDescription("C1ExpressTable.UserReadOnly", "Gets or sets a value indicating whether changes to the rows of this table using bound controls are allowed."), LocCategory("Data")]
		public bool UserReadOnly
		{
			get
			{
				return _userReadOnly;
			}
			set
			{
				_userReadOnly = value;
				if(!this.DesignMode)
				{
					SchemaObjects.TableView currentView = this.TableView;
					if(currentView != null)
						currentView.UserReadOnly = _userReadOnly;
				}
			}
		}
		/// <summary>
		/// Gets or sets a value indicating whether adding new rows to this table is allowed.
		/// </summary>
		[ DefaultValue(true), LocDescription("C1ExpressTable.AllowAddNew", "Gets or sets a value indicating whether adding new rows to this table is allowed."), LocCategory("Data") ]
		public bool AllowAddNew
		{
			get
			{
				return _allowAddNew;
			}
			set
			{
				_allowAddNew = value;
				if(!this.DesignMode)
				{
					SchemaObjects.TableView currentView = this.TableView;
					if(currentView != null)
						currentView.AllowAddNew = _allowAddNew;
				}
			}
		}
		/// <summary>
		/// Gets or sets a value indicating whether deleting rows from this table is allowed.
		/// </summary>
		[ DefaultValue(true), LocDescription("C1ExpressTable.AllowDelete", "Gets or sets a value indicating whether deleting rows from this table is allowed."), LocCategory("Data") ]
		public bool AllowDelete
		{
			get
			{
				return _allowDelete;
			}
			set
			{
				_allowDelete = value;
				if(!this.DesignMode)
				{
					SchemaObjects.TableView currentView = this.TableView;
					if(currentView != null)
						currentView.AllowDelete = _allowDelete;
				}
			}
		}
		/// <summary>
		/// Gets or sets the filter criteria for filling the table with data.
		/// </summary>
		[ DefaultValue(typeof(string), ""), LocDescription("C1ExpressTable.FillFilter", "Gets or sets the filter criteria for filling the table with data."), LocCategory("Fill") ]
		public string FillFilter
		{
			get
			{
				return _fillFilter;
			}
			set
			{
				_fillFilter = value;
			}
		}

		/// <summary>
		/// Gets or sets the sort field or fields, and sort order for filling the table with data.
		/// </summary>
		[DefaultValue(typeof(string), ""), LocDescription("C1ExpressTable.FillSort", "Gets or sets the sort field or fields, and sort order for filling the table with data."), LocCategory("Fill")]
		public string FillSort
		{
			get
			{
				return _fillSort;
			}
			set
			{
				_fillSort = value;
			}
		}

		/// <summary>
		/// Gets or sets the name of the table.
		/// </summary>
		[ EditorBrowsable(EditorBrowsableState.Never), Browsable(false) ]
		public string SchemaTableName
		{
			get
			{
				return _schemaTableName;
			}
			set
			{
				_schemaTableName = value;
			}
		}

		/// <summary>
		/// Gets or sets the name of the database object.
		/// </summary>
		[ EditorAttribute("C1.Data.Express.Designers.C1ExpressTableTableNameEditor, C1.Data.Design", typeof(System.Drawing.Design.UITypeEditor)), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),
		LocDescription("C1ExpressTable.DbTableName", "Gets or sets the name of the database table."), LocCategory("Data") ]
		public string DbTableName
		{
			get
			{
				if(IsSqlTable)
				{
					if (this.DesignMode)
					{
						return C1Localizer.GetString("C1Express.TableName.Select");
					}
					else
					{
						return "";
					}
				}
				else if (IsCompositeTable)
				{
					if (this.DesignMode)
					{
						return C1Localizer.GetString("C1Express.TableName.Composite");
					}
					else
					{
						return "";
					}
				}
				SchemaObjects.Table table = ExpressConnection.Schema.Tables[_schemaTableName];
				if(table != null)
				{
					return table.Name;
				} 
				else if (this.DesignMode)
				{
					return C1Localizer.GetString("C1Express.TableName.Select");
				}
				else
				{
					return "";
				}
			}
			set
			{
				// The localized "composite" placeholder shown in the property grid is not a real
				// table name, so assigning it does nothing.
				if(this.DesignMode && value == C1Localizer.GetString("C1Express.TableName.Composite"))
				{
					return;
				}

				// Setting the same name again is a no-op and avoids a database round trip.
				if(value == DbTableName)
				{
					return;
				}

				// An empty value unbinds the database table: fields are removed, orphaned schema
				// elements are dropped, and the sort is reset.
				if(value == "")
				{
					while (Fields.Count > 0)
						Fields.RemoveAtInternal(0);

					this.TableView.Table = null;
					_schemaTableName = "";
					C1.Data.Express.InternalImpl.C1ExpressServices.RemoveUnusedSchemaElements(ExpressConnection);
					SetSort("");
					return;
				}

				SchemaImporter schemaImporter = new SchemaImporter(ExpressConnection.Schema, this.ConnectionType);
				ArrayList keepSourceTables = new ArrayList();
				keepSourceTables.Add(value);
				// Only the requested table is imported from the database, not the whole catalog.
				schemaImporter.Open(this.InternalConnectionString, false, keepSourceTables);
				SchemaObjects.DbTable newTable = C1.Data.Express.InternalImpl.C1ExpressServices.RefreshSimpleTable(ExpressConnection.Schema, schemaImporter, value, this.TableView);
				// Before throwing, anything the failed import added to the schema is cleaned up.
				if (newTable == null)
				{
					C1.Data.Express.InternalImpl.C1ExpressServices.RemoveUnusedSchemaElements(_expressConnection);
					throw new System.Exception(C1Localizer.GetString("C1ExpressTable.NotAValidDbTable"));
				}

				_schemaTableName = newTable.Name;
				C1.Data.Express.InternalImpl.C1ExpressServices.RefreshTableView(this, newTable);

				if(HasFieldsInfo && this.DesignMode)
				{
					System.Windows.Forms.DialogResult result = System.Windows.Forms.DialogResult.Yes;
					result = MessageBox.Show(
						C1Localizer.GetString("C1ExpressDbTableFilter.FieldsExceedLimitPrompt"),
						C1Localizer.GetString("C1ExpressDbTableFilter.FieldsExceedLimitCaption"),
						System.Windows.Forms.MessageBoxButtons.YesNo,
						System.Windows.Forms.MessageBoxIcon.Question);

					if (result == System.Windows.Forms.DialogResult.Yes)
					{
						C1.Data.Express.InternalImpl.C1ExpressServices.RefreshSimpleTable(ExpressConnection.Schema, schemaImporter, value);
						C1.Data.Express.InternalImpl.C1ExpressServices.RetrieveFields(this);
					}
				}
				else if (!DesignMode)
				{
					C1.Data.Express.InternalImpl.C1ExpressServices.RefreshSimpleTable(ExpressConnection.Schema, schemaImporter, value);
					C1.Data.Express.InternalImpl.C1ExpressServices.RetrieveFields(this);
				}

				ResetViewName();
				SetExpressFields();
				C1.Data.Express.InternalImpl.C1ExpressServices.RemoveUnusedSchemaElements(_expressConnection);
				SetSort("");

				// The data set's diagram session and table sources are refreshed last so that
				// bound controls pick up the new structure.
				this.ExpressConnection.DataSet.RefreshDiagramSession();
				this.ExpressConnection.DataSet.AttachDataTableSources();
			}
		}
		/// <summary>
		/// Gets the display name popular in data bound UI.
		/// Refreshed when the schema changes.
		/// </summary>
		[EditorBrowsable(EditorBrowsableState.Never), Browsable(false)]
		public string TableViewName
		{
			get
			{
				return this.DiagramEntityName;
			}
			set
			{
				this.DiagramEntityName = value;
			}
		}

		/// <summary>
		/// The collection of C1ExpressTable fields.
		/// </summary>
		[LocDescription("C1ExpressTable.Fields", "The collection of C1ExpressTable fields."), LocCategory("Data"), Editor("C1.Data.Express.Designers.C1ExpressFieldCollectionEditor, C1.Data.Design",typeof(System.Drawing.Design.UITypeEditor))]
		public C1ExpressFieldCollection Fields
		{
			get
			{
				return _expressFields;
			}
		}

		/// <summary>
		/// Gets or sets a value determining the software (middleware or native) used to connect to the database.
		/// </summary>
		[LocDescription("C1ExpressTable.ConnectionType", "Gets or sets a value determining the software (middleware or native) used to connect to the database."), LocCategory("Data"), Editor("C1.Data.Express.Designers.C1ExpressConnectionTypeEditor, C1.Data.Design", typeof(System.Drawing.Design.UITypeEditor)),
		DefaultValue(SchemaObjects.ConnectionTypeEnum.RDAC) ]
		public SchemaObjects.ConnectionTypeEnum ConnectionType
		{
			get
			{
				return _expressConnection.ConnectionType;
			}
			set
			{
				// Connection settings apply only to the inline connection. With an external
				// ConnectionComponent they are ignored, and that component's own values are used
				// instead.
				if (_expressConnection == _nonInlineExpressConnection)
				{
					_expressConnection.ConnectionType = value;
				}
				
			}
		}

		/// <summary>
		/// Gets or sets a value indicating the table will be automatically filled with data when a data bound control requests data from it.
		/// </summary>
		[LocDescription("C1ExpressTable.FillOnRequest", "Gets or sets a value indicating the table will be automatically filled with data when a data bound control requests data from it."), LocCategory("Data"), DefaultValue(true) ]
		public bool FillOnRequest
		{
			get
			{
				return _expressConnection.FillOnRequest;
			}
			set
			{
				if (_expressConnection == _nonInlineExpressConnection)
					_expressConnection.FillOnRequest = value;
			}
		}

		/// <summary>
		/// Gets or sets the connection string used to connect to the database.
		/// </summary>
		[LocDescription("C1ExpressTable.ConnectionString", "Gets or sets the connection string used to connect to the database."), LocCategory("Data") ]
		[ EditorAttribute("C1.Data.Express.Designers.C1ExpressConnectionStringEditor, C1.Data.Design", typeof(System.Drawing.Design.UITypeEditor)), 
		RecommendedAsConfigurable(true)]
		public string ConnectionString
		{
			get
			{
				// An external connection's string is not exposed here, so an empty string is
				// returned in that case.
				if (_expressConnection == _nonInlineExpressConnection)
					return _expressConnection.ConnectionString;
				return "";
			}
			set
			{
				if (_expressConnection == _nonInlineExpressConnection)
					_expressConnection.ConnectionString = value;
			}
		}

		/// <summary>
		/// Gets the time to wait while trying to establish a connection before terminating the attempt and generating an error.
		/// </summary>
		[LocDescription("C1ExpressTable.ConnectionTimeout", "Gets the time to wait while trying to establish a connection before terminating the attempt and generating an error."), LocCategory("Misc"), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden) ]
		public int ConnectionTimeout
		{
			get
			{
				return _expressConnection.ConnectionTimeout;
			}
		}
		/// <summary>
		/// Gets the name of the current database or the database to be used once a connection is open.
		/// </summary>
		[LocDescription("C1ExpressTable.Database", "Gets the name of the current database or the database to be used once a connection is open."), LocCategory("Misc"), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden) ]
		public string Database
		{
			get
			{
				return _expressConnection.Database;
			}
		}
		/// <summary>
		/// Gets the location and file name of the data source.
		/// </summary>
		[LocDescription("C1ExpressTable.DataSource", "Gets the location and file name of the data source."), LocCategory("Misc"), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden) ]
		public string DataSource
		{
			get
			{
				return _expressConnection.DataSource;
			}
		}
		/// <summary>
		/// For an OLE DB connection, gets the name of the OLE DB provider.
		/// </summary>
		[LocDescription("C1ExpressTable.Provider", "For an OLE DB connection, gets the name of the OLE DB provider."), LocCategory("Misc"), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden) ]
		public string Provider
		{
			get
			{
				return _expressConnection.Provider;
			}
		}

		string IExpressTable.InternalConnectionString
		{
			get
			{
				return InternalConnectionString;
			}
		}

		SchemaObjects.ConnectionTypeEnum IExpressTable.ConnectionType
		{
			get
			{
				return this.ConnectionType;
			}
		}

		CommandTypeEnum IExpressTable.CommandType
		{
			get
			{
				return this.SelectCommandType;
			}
		}

		internal string InternalConnectionString
		{
			get
			{
				return _expressConnection.ConnectionString;
			}
		}

		internal bool IsCompositeTable
		{
			get
			{
				return ExpressConnection.Schema.Tables[_schemaTableName] is SchemaObjects.CompositeTable;
			}
		}

		internal string ViewID
		{
			get
			{
				return _viewID;
			}
		}

		/// <summary>
		/// Gets the internal data set object to which the table belongs.
		/// </summary>
		[LocDescription("C1ExpressTable.DataSet", "Gets the internal data set object to which the table belongs."), LocCategory("Misc")]
		internal new C1DataSet DataSet
		{
			get
			{
				return base.DataSet;
			}
			set
			{
				// The handler is moved from the old data set to the new one so that events are
				// never received twice.
				if (DataSet != null)
					DataSet.CurrentRowChanged -= new CurrentRowChangedEventHandler(expressDataSet_CurrentRowChanged);
				base.DataSet = value;
				if (DataSet != null)
					DataSet.CurrentRowChanged += new CurrentRowChangedEventHandler(expressDataSet_CurrentRowChanged);
			}
		}
		/// <summary>
		/// Gets the underlying table view object to which this table is linked.
		/// If the design time name of the table has changed, the view name is
		/// refreshed only when schema needs refreshing.
		/// </summary>
		[ EditorBrowsable(EditorBrowsableState.Never), DesignerSerializationVisibility( DesignerSerializationVisibility.Hidden ), Browsable( false )]
		public SchemaObjects.TableView TableView
		{
			get
			{
				// The view is looked up by DiagramEntityName in the first data set definition. The
				// result is null if no definition exists or no view has that name.
				if(ExpressConnection.Schema.DataSetDefs.Count > 0)
				{
					return ExpressConnection.Schema.DataSetDefs[0].TableViews[DiagramEntityName];
				}
				return null;
			}
		}

		/// <summary>
		/// Gets or sets the schema object that is read from a serialized XML.
		/// For designer/code serialization purpose only.
		/// </summary>
		[ EditorBrowsable(EditorBrowsableState.Never), DesignerSerializationVisibility( DesignerSerializationVisibility.Hidden ), Browsable( false )]
		public string SerializedSchemaXML
		{
			get
			{
				return _nonInlineExpressConnection.SerializedSchemaXML;
			}
			set
			{
				_nonInlineExpressConnection.SerializedSchemaXML = value;
			}
		}

		/// <summary>
		/// Gets or sets the Bitmap instance which may be used to draw this object.
		/// </summary>
		[EditorBrowsable(EditorBrowsableState.Never), DesignerSerializationVisibility( DesignerSerializationVisibility.Content ), Browsable( false )]
		public Bitmap DummyImage
		{
			get
			{
				return _dummyImage;
			}
			set
			{
			}
		}

		/// <summary>
		/// Gets or sets the schema object that is read from a serialized XML.
		/// For designer/code serialization purpose only.
		/// </summary>
		[ EditorBrowsable(EditorBrowsableState.Never), DesignerSerializationVisibility( DesignerSerializationVisibility.Hidden ), Browsable( false )]
		public SchemaObjects.Schema SerializedSchema
		{
			get
			{
				// With an external connection, an empty schema is serialized because that
				// connection component persists its own schema.
				if (_nonInlineExpressConnection == _expressConnection)
				{
					return _nonInlineExpressConnection.Schema;
				}
				return new Schema();
			}
			set
			{
				_nonInlineExpressConnection.SerializedSchema = value;
			}
		}

		internal SchemaObjects.Schema Schema
		{
			get
			{
				return _expressConnection.Schema;
			}
		}

		internal bool InitCompleted
		{
			get
			{
				return _initCompleted;
			}
		}
		
		/// <summary>
		/// A Transparentr overridable method for processing DataChanged notifications with opCode == DataOp.PositionChanged.
		/// If false, which is by default, the notifications are immediately passed to the base class.
		/// If true, the event is stored in the event queue and forwared to the base class on posting current row changed notifications.
		/// </summary>
		protected override bool TraceDataSetNavigation
		{
			get
			{
				// Position changes are queued and forwarded together with the current-row-changed
				// notifications.
				return true;
			}
		}

		/// <summary>
		/// Indicates that the TableName property has been changed at designtime.Used only for the Designer.
		/// </summary>
		[ EditorBrowsable(EditorBrowsableState.Never), Browsable(false), DefaultValue(false) ]
		public bool TableNameChanged
		{
			get
			{
				return _tableNameChanged;
			}
			set
			{
				_tableNameChanged = value;
			}
		}

		/// <summary>
		/// Gets or sets the command text (SQL statement or stored procedure) for fetching data from the database.
		/// </summary>
		[ DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DefaultValue(typeof(string), ""), 
		Editor("C1.Data.Design.SelectSqlEditor, C1.Data.Design", typeof(System.Drawing.Design.UITypeEditor)),
		LocDescription("C1ExpressTable.SelectCommandText", "Gets or sets the command text (SQL statement or stored procedure) for fetching data from the database."), LocCategory("Data") ]
		public string SelectCommandText
		{
			get
			{
				if(TableView == null)
					return "";
				
				SchemaObjects.Table table = TableView.Table;
				SchemaObjects.DbTable dbTable = table as SchemaObjects.DbTable;
				if(dbTable != null)
				{
					return dbTable.SelectCommandText;
				}
					
				return "";
			}
			set
			{
				SetSqlTable(value);;
			}
		}

		/// <summary>
		/// How to interpret SelectCommandText.
		/// </summary>
		[ DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),
		DefaultValue(CommandTypeEnum.Text), LocDescription("C1ExpressTable.SelectCommandType", "How to interpret SelectCommandText."), LocCategory("Data") ]
		public CommandTypeEnum SelectCommandType
		{
			get
			{
				return _selectCommandType;
			}
			set
			{
				// The SQL table is rebuilt only when the command type actually changes.
				bool needsSqlTableSetting = (value != _selectCommandType);
				_selectCommandType = value;
				if (needsSqlTableSetting)
					SetSqlTable(SelectCommandText);
			}
		}

		internal bool IsSqlTable
		{
			get
			{
				TableView tableView = TableView;
				if (tableView == null)
					return false;
				SchemaObjects.Table table = tableView.Table;
				if(table is SchemaObjects.DbTable)
				{
					SchemaObjects.DbTable dbTable = (SchemaObjects.DbTable)table;
					return (dbTable.DataMode == DataModeEnum.Sql);
				}
				return false;
			}
		}

		internal bool HasFieldsInfo
		{
			get
			{
				// Field metadata can be retrieved only when the connection string is not a custom
				// one.
				return ! Utilities.IsCustomConnectionString(InternalConnectionString);
			}
		}

		/// <summary>
		/// Returns or sets the IDBDataAdapter component used to fill and update the table with non-empty SelectCommandText.
		/// </summary>
		[ DefaultValue(null), LocDescription("C1ExpressTable.DataAdapter", "Returns or sets the IDBDataAdapter component used to fill and update the table with non-empty SelectCommandText."), LocCategory("Data")]
		public IDbDataAdapter DataAdapter
		{
			get
			{
				return _dataAdapter;
			}
			set
			{
				// Only DbDataAdapter-derived adapters are accepted, and after init only for tables
				// that use a SELECT command. During init the order in which properties are set is
				// not fixed, so the SELECT check is skipped.
				if (value != null)
				{
					if (!typeof(DbDataAdapter).IsAssignableFrom(value.GetType()))
					{
						throw new C1DataException(C1Localizer.GetString("C1ExpressTable.InvalidAdapter"));
					}
					if (_initCompleted && ! this.IsSqlTable)
					{
						throw new C1DataException(C1Localizer.GetString("C1ExpressTable.AdapterWithoutSql"));
					}
				}
				_dataAdapter = value;
			}
		}

		#endregion Properties
	}
}
