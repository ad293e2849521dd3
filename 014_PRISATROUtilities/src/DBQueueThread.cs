using System;
using System.Collections.Generic;
using System.Threading;
using System.Data;
using System.Data.SqlClient;
using PRISATRO.Utilities.Database;

namespace PRISATRO.Utilities
{
    //Provides a thread for the database calls in the DBQueue. I.e. one thread per queue
    public class DBQueueThread
    {
        private System.Collections.Generic.List<DBQueueTransaction> m_items = new System.Collections.Generic.List<DBQueueTransaction>();
        private System.Threading.Thread m_processingThread;
        private int m_transactionGroupSize = 10;
        private System.TimeSpan m_maxWaitTime = System.TimeSpan.FromSeconds(30);

        private System.Collections.Generic.List<DBQueueTransaction> Items
        {
            get { return m_items; }
            set { m_items = value; }
        }

        //The thread that processes the dictionary
        public System.Threading.Thread ProcessingThread
        {
            get { return m_processingThread; }
            set { m_processingThread = value; }
        }

        //An additional optimization is that the DBQueue will group transactioning into 
        //groups and execute ideally at the same time, thus executing faster
        //TransactionGroupSize is the amount of transaction that should be grouped together
        //before execution. The DBQueue will also occasionally wait for up to 30 second, 
        //depending on workload, to collect additional items to grouping together
        public int TransactionGroupSize
        {
            get { return m_transactionGroupSize; }
            set { m_transactionGroupSize = value; }
        }

        //Represents the longest time a transaction waits in the queue before it is executed without a full group
        public System.TimeSpan MaxWaitTime
        {
            get { return m_maxWaitTime; }
            set { m_maxWaitTime = value; }
        }

        //Pass in a DBQueueTransaction which the DBQueue will take and queue for inserting into the database
        public void AddDBTransaction(DBQueueTransaction transaction)
        {
            lock (Items)
            {
                Items.Add(transaction);
            }
        }

        private void AddITCSQLParameterToCommand(ITCSQLParameter prisatroParam, SqlCommand command)
        {
            //if they gave us a size then check to see if the value exceeds the size with can truncate it
            string doh = string.Empty;
            if (prisatroParam.ParamSize > 0)
            {
                if (prisatroParam.ParamValue is string)
                {
                    doh = (string)prisatroParam.ParamValue;
                    if (doh.Length > prisatroParam.ParamSize)
                        prisatroParam.ParamValue = doh.Substring(0, prisatroParam.ParamSize);
                }
                command.Parameters.Add(prisatroParam.ParamName, prisatroParam.ParamType, prisatroParam.ParamSize).Value = prisatroParam.ParamValue;
            }
            else
                command.Parameters.Add(prisatroParam.ParamName, prisatroParam.ParamType).Value = prisatroParam.ParamValue;
        }

        //Looks for new items in the queue and pulls them in for processing in one big db connection
        private void ProcessDBItems()
        {
            while (true)
            {
                lock (Items)
                {
                    //check to see if we have at least a full group of transactions to process
                    if (Items.Count >= TransactionGroupSize)
                    {
                        //place the max group amount in the groupQueue and remove them
                        for (int i = 0; i < TransactionGroupSize; i++)
                            groupQueue.Add(Items[i]);
                        for (int i = 0; i < TransactionGroupSize; i++)
                            Items.RemoveAt(0);
                    }
                    else
                    {
                        //If there are items and the first transaction has waited too long add them as well
                        while (Items.Count > 0 && (System.DateTime.Now - Items[0].DateTimeAdded >= MaxWaitTime))
                        {
                            groupQueue.Add(Items[0]);
                            Items.RemoveAt(0);
                        }
                    }
                }

                //Is there anything in the groupQueue?
                if (groupQueue.Count > 0)
                {
                    //Alright we'll setup a db connection
                    try
                    {
                        PRISATRODatabase db = new PRISATRODatabase();
                        db.HandleExceptions = false; //We will handle all exceptions
                        try
                        {
                            db.Connection.Open(); //We can't use connections from the pool since our connection is open for extended periods

                            while (groupQueue.Count > 0)
                            {
                                try
                                {
                                    DBQueueTransaction transInQueue = groupQueue[0];

                                    if (System.DateTime.Now < transInQueue.ExpirationTime)
                                    {
                                        //Execute
                                        if (transInQueue.GetParameters != null)
                                            transInQueue.Parameters = transInQueue.GetParameters(transInQueue);

                                        DataSet results = null;
                                        switch (transInQueue.CommandType)
                                        {
                                            case CommandType.Text:
                                                SqlCommand command = new SqlCommand(transInQueue.CommandText, db.Connection);
                                                foreach (ITCSQLParameter prisatroParam in transInQueue.Parameters)
                                                    AddITCSQLParameterToCommand(prisatroParam, command);

                                                //Assign the old commandtimeout
                                                command.CommandTimeout = db.CommandTimeout;
                                                command.CommandType = CommandType.Text;
                                                SqlDataAdapter adapter = new SqlDataAdapter(command);
                                                results = new DataSet();
                                                adapter.Fill(results);
                                                
                                                if (transInQueue.ItemExecutedCallback != null)
                                                    transInQueue.ItemExecutedCallback(results);
                                                break;
                                            case CommandType.StoredProcedure:
                                                results = db.ExecStoredProcedureDataSet(transInQueue.CommandText, false, transInQueue.Parameters.ToArray());
                                                if (transInQueue.ItemExecutedCallback != null)
                                                    transInQueue.ItemExecutedCallback(results);
                                                break;
                                        }
                                    }

                                    //--Either this transaction timedout in the queue, uggh or we've executed it - remove from the queue
                                    groupQueue.RemoveAt(0);
                                }
                                catch (Exception)
                                {
                                    //? Don't think we can do anything, missing SQL command, or something?
                                    groupQueue.RemoveAt(0);
                                }
                            }
                        }
                        finally
                        {
                            db.CloseConnection();
                        }
                    }
                    catch (Exception)
                    {
                        //?? Db freaked out?? keep going, delay
                    }
                }

                //Pause to let db recuperate from greatness
                System.Threading.Thread.Sleep(100);
            }
        }

        System.Collections.Generic.List<DBQueueTransaction> groupQueue = new System.Collections.Generic.List<DBQueueTransaction>();

        //Constructor
        public DBQueueThread()
        {
            //Creating a thread so this "queue" can happly do its work in its own little world >.)
            ProcessingThread = new System.Threading.Thread(ProcessDBItems);
            ProcessingThread.Start();
        }
    }
}
