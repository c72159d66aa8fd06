using System;
using System.ComponentModel;
using System.ComponentModel.Design;
using System.Data;
using System.Data.Common;
using System.Data.OleDb;
using System.Diagnostics;

namespace CargaDescarga.CargaDescDataSet1TableAdapters
{
    [Designer("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
    [DataObject(true)]
    [ToolboxItem(true)]
    [System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")]
    [HelpKeyword("vs.data.TableAdapter")]
    [DesignerCategory("code")]
    public class SERVICOTableAdapter : Component
    {
        private OleDbDataAdapter _adapter;
        private OleDbConnection _connection;
        private OleDbCommand[] _commandCollection;
        private bool _clearBeforeFill;

        [DebuggerNonUserCode]
        public SERVICOTableAdapter()
        {
            ClearBeforeFill = true;
        }

        [DebuggerNonUserCode]
        private OleDbDataAdapter Adapter
        {
            get
            {
                if (_adapter == null)
                {
                    InitAdapter();
                }
                return _adapter;
            }
        }

        [DebuggerNonUserCode]
        internal OleDbConnection Connection
        {
            get
            {
                if (_connection == null)
                {
                    InitConnection();
                }
                return _connection;
            }
            set
            {
                _connection = value;
                if (Adapter.InsertCommand != null)
                {
                    Adapter.InsertCommand.Connection = value;
                }
                if (Adapter.DeleteCommand != null)
                {
                    Adapter.DeleteCommand.Connection = value;
                }
                if (Adapter.UpdateCommand != null)
                {
                    Adapter.UpdateCommand.Connection = value;
                }
                for (int i = 0; i < CommandCollection.Length; i++)
                {
                    if (CommandCollection[i] != null)
                    {
                        CommandCollection[i].Connection = value;
                    }
                }
            }
        }

        [DebuggerNonUserCode]
        protected OleDbCommand[] CommandCollection
        {
            get
            {
                if (_commandCollection == null)
                {
                    InitCommandCollection();
                }
                return _commandCollection;
            }
        }

        [DebuggerNonUserCode]
        public bool ClearBeforeFill
        {
            get { return _clearBeforeFill; }
            set { _clearBeforeFill = value; }
        }

        [DebuggerNonUserCode]
        private void InitAdapter()
        {
            _adapter = new OleDbDataAdapter();
            DataTableMapping tableMapping = new DataTableMapping();
            tableMapping.SourceTable = "Table";
            tableMapping.DataSetTable = "SERVICO";
            tableMapping.ColumnMappings.Add("COD_SERV", "COD_SERV");
            tableMapping.ColumnMappings.Add("NOME_SERV", "NOME_SERV");
            tableMapping.ColumnMappings.Add("COD_OBRA", "COD_OBRA");
            _adapter.TableMappings.Add(tableMapping);

            _adapter.DeleteCommand = new OleDbCommand();
            _adapter.DeleteCommand.Connection = Connection;
            _adapter.DeleteCommand.CommandText = "DELETE FROM `SERVICO` WHERE ((`COD_SERV` = ?) AND ((? = 1 AND `NOME_SERV` IS NULL) OR (`NOME_SERV` = ?)) AND ((? = 1 AND `COD_OBRA` IS NULL) OR (`COD_OBRA` = ?)))";
            _adapter.DeleteCommand.CommandType = CommandType.Text;
            _adapter.DeleteCommand.Parameters.Add(new OleDbParameter("Original_COD_SERV", OleDbType.Integer, 0, ParameterDirection.Input, 0, 0, "COD_SERV", DataRowVersion.Original, false, null));
            _adapter.DeleteCommand.Parameters.Add(new OleDbParameter("IsNull_NOME_SERV", OleDbType.Integer, 0, ParameterDirection.Input, 0, 0, "NOME_SERV", DataRowVersion.Original, true, null));
            _adapter.DeleteCommand.Parameters.Add(new OleDbParameter("Original_NOME_SERV", OleDbType.VarWChar, 0, ParameterDirection.Input, 0, 0, "NOME_SERV", DataRowVersion.Original, false, null));
            _adapter.DeleteCommand.Parameters.Add(new OleDbParameter("IsNull_COD_OBRA", OleDbType.Integer, 0, ParameterDirection.Input, 0, 0, "COD_OBRA", DataRowVersion.Original, true, null));
            _adapter.DeleteCommand.Parameters.Add(new OleDbParameter("Original_COD_OBRA", OleDbType.VarWChar, 0, ParameterDirection.Input, 0, 0, "COD_OBRA", DataRowVersion.Original, false, null));

            _adapter.InsertCommand = new OleDbCommand();
            _adapter.InsertCommand.Connection = Connection;
            _adapter.InsertCommand.CommandText = "INSERT INTO `SERVICO` (`COD_SERV`, `NOME_SERV`, `COD_OBRA`) VALUES (?, ?, ?)";
            _adapter.InsertCommand.CommandType = CommandType.Text;
            _adapter.InsertCommand.Parameters.Add(new OleDbParameter("COD_SERV", OleDbType.Integer, 0, ParameterDirection.Input, 0, 0, "COD_SERV", DataRowVersion.Current, false, null));
            _adapter.InsertCommand.Parameters.Add(new OleDbParameter("NOME_SERV", OleDbType.VarWChar, 0, ParameterDirection.Input, 0, 0, "NOME_SERV", DataRowVersion.Current, false, null));
            _adapter.InsertCommand.Parameters.Add(new OleDbParameter("COD_OBRA", OleDbType.VarWChar, 0, ParameterDirection.Input, 0, 0, "COD_OBRA", DataRowVersion.Current, false, null));

            _adapter.UpdateCommand = new OleDbCommand();
            _adapter.UpdateCommand.Connection = Connection;
            _adapter.UpdateCommand.CommandText = "UPDATE `SERVICO` SET `COD_SERV` = ?, `NOME_SERV` = ?, `COD_OBRA` = ? WHERE ((`COD_SERV` = ?) AND ((? = 1 AND `NOME_SERV` IS NULL) OR (`NOME_SERV` = ?)) AND ((? = 1 AND `COD_OBRA` IS NULL) OR (`COD_OBRA` = ?)))";
            _adapter.UpdateCommand.CommandType = CommandType.Text;
            _adapter.UpdateCommand.Parameters.Add(new OleDbParameter("COD_SERV", OleDbType.Integer, 0, ParameterDirection.Input, 0, 0, "COD_SERV", DataRowVersion.Current, false, null));
            _adapter.UpdateCommand.Parameters.Add(new OleDbParameter("NOME_SERV", OleDbType.VarWChar, 0, ParameterDirection.Input, 0, 0, "NOME_SERV", DataRowVersion.Current, false, null));
            _adapter.UpdateCommand.Parameters.Add(new OleDbParameter("COD_OBRA", OleDbType.VarWChar, 0, ParameterDirection.Input, 0, 0, "COD_OBRA", DataRowVersion.Current, false, null));
            _adapter.UpdateCommand.Parameters.Add(new OleDbParameter("Original_COD_SERV", OleDbType.Integer, 0, ParameterDirection.Input, 0, 0, "COD_SERV", DataRowVersion.Original, false, null));
            _adapter.UpdateCommand.Parameters.Add(new OleDbParameter("IsNull_NOME_SERV", OleDbType.Integer, 0, ParameterDirection.Input, 0, 0, "NOME_SERV", DataRowVersion.Original, true, null));
            _adapter.UpdateCommand.Parameters.Add(new OleDbParameter("Original_NOME_SERV", OleDbType.VarWChar, 0, ParameterDirection.Input, 0, 0, "NOME_SERV", DataRowVersion.Original, false, null));
            _adapter.UpdateCommand.Parameters.Add(new OleDbParameter("IsNull_COD_OBRA", OleDbType.Integer, 0, ParameterDirection.Input, 0, 0, "COD_OBRA", DataRowVersion.Original, true, null));
            _adapter.UpdateCommand.Parameters.Add(new OleDbParameter("Original_COD_OBRA", OleDbType.VarWChar, 0, ParameterDirection.Input, 0, 0, "COD_OBRA", DataRowVersion.Original, false, null));
        }

        [DebuggerNonUserCode]
        private void InitConnection()
        {
            _connection = new OleDbConnection();
            _connection.ConnectionString = global::CargaDescarga.My.MySettings.Default.CargaDescConnectionString;
        }

        [DebuggerNonUserCode]
        private void InitCommandCollection()
        {
            _commandCollection = new OleDbCommand[1];
            _commandCollection[0] = new OleDbCommand();
            _commandCollection[0].Connection = Connection;
            _commandCollection[0].CommandText = "SELECT COD_SERV, NOME_SERV, COD_OBRA FROM SERVICO";
            _commandCollection[0].CommandType = CommandType.Text;
        }

        [HelpKeyword("vs.data.TableAdapter")]
        [DataObjectMethod(DataObjectMethodType.Fill, true)]
        [DebuggerNonUserCode]
        public virtual int Fill(CargaDescDataSet1.SERVICODataTable dataTable)
        {
            Adapter.SelectCommand = CommandCollection[0];
            if (ClearBeforeFill)
            {
                dataTable.Clear();
            }
            return Adapter.Fill(dataTable);
        }

        [HelpKeyword("vs.data.TableAdapter")]
        [DebuggerNonUserCode]
        [DataObjectMethod(DataObjectMethodType.Select, true)]
        public virtual CargaDescDataSet1.SERVICODataTable GetData()
        {
            Adapter.SelectCommand = CommandCollection[0];
            CargaDescDataSet1.SERVICODataTable dataTable = new CargaDescDataSet1.SERVICODataTable();
            Adapter.Fill(dataTable);
            return dataTable;
        }

        [DebuggerNonUserCode]
        [HelpKeyword("vs.data.TableAdapter")]
        public virtual int Update(CargaDescDataSet1.SERVICODataTable dataTable)
        {
            return Adapter.Update(dataTable);
        }

        [DebuggerNonUserCode]
        [HelpKeyword("vs.data.TableAdapter")]
        public virtual int Update(CargaDescDataSet1 dataSet)
        {
            return Adapter.Update(dataSet, "SERVICO");
        }

        [HelpKeyword("vs.data.TableAdapter")]
        [DebuggerNonUserCode]
        public virtual int Update(DataRow dataRow)
        {
            return Adapter.Update(new DataRow[] { dataRow });
        }

        [HelpKeyword("vs.data.TableAdapter")]
        [DebuggerNonUserCode]
        public virtual int Update(DataRow[] dataRows)
        {
            return Adapter.Update(dataRows);
        }

        [DebuggerNonUserCode]
        [HelpKeyword("vs.data.TableAdapter")]
        [DataObjectMethod(DataObjectMethodType.Delete, true)]
        public virtual int Delete(int? Original_COD_SERV, string Original_NOME_SERV, string Original_COD_OBRA)
        {
            OleDbCommand command = Adapter.DeleteCommand;
            if (Original_COD_SERV.HasValue)
            {
                command.Parameters[0].Value = Original_COD_SERV.Value;
            }
            else
            {
                command.Parameters[0].Value = DBNull.Value;
            }
            if (Original_NOME_SERV == null)
            {
                command.Parameters[1].Value = 1;
                command.Parameters[2].Value = DBNull.Value;
            }
            else
            {
                command.Parameters[1].Value = 0;
                command.Parameters[2].Value = Original_NOME_SERV;
            }
            if (Original_COD_OBRA == null)
            {
                command.Parameters[3].Value = 1;
                command.Parameters[4].Value = DBNull.Value;
            }
            else
            {
                command.Parameters[3].Value = 0;
                command.Parameters[4].Value = Original_COD_OBRA;
            }
            return ExecuteNonQuery(command);
        }

        [DataObjectMethod(DataObjectMethodType.Insert, true)]
        [HelpKeyword("vs.data.TableAdapter")]
        [DebuggerNonUserCode]
        public virtual int Insert(int? COD_SERV, string NOME_SERV, string COD_OBRA)
        {
            OleDbCommand command = Adapter.InsertCommand;
            if (COD_SERV.HasValue)
            {
                command.Parameters[0].Value = COD_SERV.Value;
            }
            else
            {
                command.Parameters[0].Value = DBNull.Value;
            }
            if (NOME_SERV == null)
            {
                command.Parameters[1].Value = DBNull.Value;
            }
            else
            {
                command.Parameters[1].Value = NOME_SERV;
            }
            if (COD_OBRA == null)
            {
                command.Parameters[2].Value = DBNull.Value;
            }
            else
            {
                command.Parameters[2].Value = COD_OBRA;
            }
            return ExecuteNonQuery(command);
        }

        [DebuggerNonUserCode]
        [HelpKeyword("vs.data.TableAdapter")]
        [DataObjectMethod(DataObjectMethodType.Update, true)]
        public virtual int Update(int? COD_SERV, string NOME_SERV, string COD_OBRA, int? Original_COD_SERV, string Original_NOME_SERV, string Original_COD_OBRA)
        {
            OleDbCommand command = Adapter.UpdateCommand;
            if (COD_SERV.HasValue)
            {
                command.Parameters[0].Value = COD_SERV.Value;
            }
            else
            {
                command.Parameters[0].Value = DBNull.Value;
            }
            if (NOME_SERV == null)
            {
                command.Parameters[1].Value = DBNull.Value;
            }
            else
            {
                command.Parameters[1].Value = NOME_SERV;
            }
            if (COD_OBRA == null)
            {
                command.Parameters[2].Value = DBNull.Value;
            }
            else
            {
                command.Parameters[2].Value = COD_OBRA;
            }
            if (Original_COD_SERV.HasValue)
            {
                command.Parameters[3].Value = Original_COD_SERV.Value;
            }
            else
            {
                command.Parameters[3].Value = DBNull.Value;
            }
            if (Original_NOME_SERV == null)
            {
                command.Parameters[4].Value = 1;
                command.Parameters[5].Value = DBNull.Value;
            }
            else
            {
                command.Parameters[4].Value = 0;
                command.Parameters[5].Value = Original_NOME_SERV;
            }
            if (Original_COD_OBRA == null)
            {
                command.Parameters[6].Value = 1;
                command.Parameters[7].Value = DBNull.Value;
            }
            else
            {
                command.Parameters[6].Value = 0;
                command.Parameters[7].Value = Original_COD_OBRA;
            }
            return ExecuteNonQuery(command);
        }

        [DebuggerNonUserCode]
        private static int ExecuteNonQuery(OleDbCommand command)
        {
            ConnectionState previousState = command.Connection.State;
            if ((command.Connection.State & ConnectionState.Open) != ConnectionState.Open)
            {
                command.Connection.Open();
            }
            try
            {
                return command.ExecuteNonQuery();
            }
            finally
            {
                if (previousState == ConnectionState.Closed)
                {
                    command.Connection.Close();
                }
            }
        }
    }
}
