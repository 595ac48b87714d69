using System;
using System.Data;

namespace CalleRio.tortaTraDataSet1TableAdapters
{
    // The courts table, as the Default page's ObjectDataSourceCourts selects, inserts, updates and deletes it.
    public class CourtsTableAdapter
    {
        public DataTable GetData()
        {
            throw new NotImplementedException();
        }

        public int Insert(int p1, string p2, bool p3, int p4, bool p5, int p6)
        {
            throw new NotImplementedException();
        }

        public int Update(int p1, string p2, bool p3, int p4, bool p5, int p6, int p7)
        {
            throw new NotImplementedException();
        }

        public int Delete(int p1)
        {
            throw new NotImplementedException();
        }
    }
}
