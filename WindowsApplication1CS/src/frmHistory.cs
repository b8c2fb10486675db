/*
 * Plots two generated signals on a live trend, with x positions kept as fractional day counts, and
 * saves or reloads the buffered points through Access database files. Load allocates the buffer
 * and sets a one-minute window ending now; the timer, enabled in the designer, then adds one point
 * per variable every two seconds and redraws. Writing creates a fresh .mdb through ADOX, with one
 * table per variable, and inserts each buffered point over OLE DB. Reading stops the timer, clears
 * the buffers and adds every row back before resetting the x window.
 */
using System;
using System.Drawing;
using System.ComponentModel;
using System.Windows.Forms;
using ZALVAREX.Win;
using ZALVAREX.Win.TrendComponent;
using System.IO;
using System.Data.OleDb;
using System.Data;
namespace WindowsApplication1{
	public partial class frmHistory : Form
	{
		/// <summary>
		/// Phase step for both sine waves; it rises once per tick and wraps to 0 after passing
		/// 5000.
		/// </summary>
		private int count;
		// Adds some data based on trigonometric functions to show dynamic data scrolling across the trend
		#region Trend Form demo code 
		#region Designer code
		private TrackItem TrackItem1;
		private ScaleItem ScaleItem1;
		private VarItem VarItem1;
		private CaptionItem CaptionItem1;
		private Button btnReadDataFromDatabase;		
		private Trend Trend5;
		private Button btnClear;
		private Button btnWriteDataToDatabase;
		private SaveFileDialog SaveFileDialog1;
		private Label lblDemonstrate;
		/// <summary>
		/// Owns the timer and the trend items built with this.components, so Dispose releases them
		/// with the form.
		/// </summary>
		private System.ComponentModel.IContainer components = null;
		private System.Windows.Forms.Timer Timer5;
        private VarItem VarItem2;
        private Button btnPause;
        private OpenFileDialog OpenFileDialog1;
		#endregion
        private Button btnLeft;
        private Button btnRight;
		#region Constructor code
		public frmHistory()
		{
			InitializeComponent();
		}
		#endregion 
			/// <summary>
			/// X is the cursor position in days as made by DateToDouble; it is turned back into a
			/// DateTime so the window shows the full date and time rather than a raw number.
			/// </summary>
			private void Trend5_cstDataCursorChanged(double X)
			{
				
				// Indexes 0 and 1 are the two variables, in the order the designer adds VarItem1
				// and VarItem2.
				string  y1str =Trend5.cstCursorValue(0).ToString( "##0.00");
				string  y2str = Trend5.cstCursorValue(1).ToString( "##0.00");
				string datatimestr = DoubleToDate(X).ToString("F");
				Trend5.DataCursorWindowtext ="X="+ datatimestr    +  ", Y1=" +y1str+ ", Y2="+y2str ;
			}
		

private void frmHistory_Load(object sender, System.EventArgs e)
{
	// Sets Auto redraw to false The Trend form will not redraw on its own
    Trend5.AutoRedraw=false;
    // Allocate buffer space in memory for storing trend data
	Trend5.cstAllocateBuffer();
// The window ends at the current time, in the same day units the timer uses for every new point.
Trend5.XMax=DateToDouble(DateTime.Now);
// One minute is 1/1440 of a day, so the visible span is the last 60 seconds.
Trend5.XMin=Trend5.XMax-0.0006944444444444444;
// Change the display mode of the x axis to add the calculated seconds representing the display period the
// number of days is multiplied by 0.0006944444444444444 to increase the base value of the x scale
Trend5.cstSetXDisplay(Trend5.XMin,Trend5.XMax);
// Replaces the designer's numeric "##0" format, because x values are now times.
Trend5.XLabelFormat="HH:mm:ss";
// Sets the start color for the data cursor window
Trend5.DataCursorWindowBackFillStartColor=(Color.FromArgb(128,Color.LightYellow));
// Changes the mode for the filling of the window
Trend5.DataCursorWindowBackGradientMode=ZALVAREX.Win.TrendComponent.GradientMode.None;
}		private void btnClear_Click(object sender, System.EventArgs e)
{
	// Delete all data in the buffer
    Trend5.cstClearAll();
	// Redraw the dynamic display area of the Trend form
	Trend5.cstRedrawDynamic();
}
		/// <summary>
		/// Each tick appends one point to each variable at the same x (now), so both lines share
		/// time stamps.
		/// </summary>
		private void Timer5_Tick(object sender, System.EventArgs e)
		{
          	
    		double YValue;
            double XTimeD;
            // Next(5) yields 0 to 4, so the first value lies between 5 and 9; for example, count
            // 26 gives sin(pi/2) = 1, and a draw of 3 gives 8. Next(2) yields 0 or 1, so the
            // second value is either exactly 3 or 3 plus up to 0.5.
            System.Random rd = new System.Random();
            XTimeD = DateToDouble(DateTime.Now);
			// Generate some data to display 
            // Generate an absolute triogemetric number
			YValue = 5 + Math.Abs(Math.Sin( 3.14159265 * count / (52))* rd.Next(5)  );
 			// Add a value  to variable 1
			Trend5.cstAddXY(0, XTimeD, YValue );
			// Generate a second trig value in a different period
			YValue=3+Math.Abs( Math.Sin(  3.14159265 * count /(32)) * 0.5 *  rd.Next(2) );
			// Add a value  to variable 2
			Trend5.cstAddXY(1, XTimeD, YValue );
			// Redraw the dynamic display area
			Trend5.cstRedrawDynamic();					
			//Increment count
			count++;
			// Reset count to 0 when it exceeds 5000 
			if(count > 5000 ){count=0;}	
		}
private void btnPause_Click(object sender, System.EventArgs e)
{
	// The timer starts enabled from the designer, so the first click stops the demo.
	Timer5.Enabled= !Timer5.Enabled;
	if(Timer5.Enabled == true){btnPause.Text="Stop the realtime demo";}else{btnPause.Text="Run the realtime demo";}

}
        private void btnLoadDataFromDataBase_Click(object sender, System.EventArgs e)
        {
            string strFileName = "";
            OpenFileDialog1.Title = "Open Access Database";
           
            OpenFileDialog1.FileName = "";
            OpenFileDialog1.CheckPathExists = true;
            OpenFileDialog1.Filter = "(Access Database)*.mdb|*.mdb";
            OpenFileDialog1.FilterIndex = 1;
            // A cancelled dialog or an empty name leaves the buffers and timer untouched.
            if (OpenFileDialog1.ShowDialog() == DialogResult.OK)
            {
                strFileName = OpenFileDialog1.FileName;
                if (strFileName == "") { return; }
            }
            else
            {
                return;
            }
            // The live feed is stopped and clearing comes first, so the loaded points do not mix
            // with points already in the buffers or added later by the timer.
            Timer5.Enabled = false;
            btnPause.Text = "Run the realtime demo";
            Trend5.cstClearAll();
            // The finally block restores the cursor even when opening or reading the database
            // throws.
            this.Cursor = Cursors.WaitCursor;
            try
            {
                LoadDataFromDatabase(strFileName);
                // LoadDataFromTable has set XMin and XMax by this point; each table overwrites
                // them, so the window comes from the last variable's table.
                Trend5.cstSetXDisplay(Trend5.XMin,Trend5.XMax);
                Trend5.cstRedrawDynamic();
            }
            finally
            {
                this.Cursor = Cursors.Default;
            }
        }
       private void LoadDataFromDatabase(string strFileName)
        {
           // Uses the Jet 4.0 OLE DB provider, the same one WriteDatabase uses, so files written
           // here can be read back.
           string ConnStr=" Provider = Microsoft.Jet.OLEDB.4.0 ; Data Source = "+strFileName;
           OleDbConnection conn=new OleDbConnection();
           conn.ConnectionString = ConnStr;
           conn.Open();
           // The connection is closed even if reading a table throws part way through.
           try
           {
               // Variable i is read from table VarItem(i+1), so the table count must match the
               // trend's variable count.
               for (int i=0;i<=this.Trend5.Vars.Count-1;i++)
                   {
                       LoadDataFromTable(i,conn);
                   }
           }
           finally
           {
               conn.Close();
           }
            conn=null;
        }
        private void LoadDataFromTable(int VarID,OleDbConnection conn)
        {
            int TableRowCount;
            double XData;
            double YData;
            double DataTime;
            // VarID 0 reads "VarItem1", matching the names CreateAccessDB gives.
            string sqlstr =" SELECT * FROM VarItem"+ Convert.ToString(VarID+1);
            OleDbDataAdapter da = new OleDbDataAdapter(sqlstr,conn);
            DataSet ds = new DataSet();
            da.Fill(ds);
            if (ds!=null)
            {
                // XMin and XMax come from the first and last rows in the order the query returns
                // them.
                XData = Convert.ToDouble(ds.Tables[0].Rows[0]["XValue"]);
                Trend5.XMin=XData;
                TableRowCount=ds.Tables[0].Rows.Count;
                DataTime = Convert.ToDouble(ds.Tables[0].Rows[TableRowCount -1]["XValue"]);
                Trend5.XMax = DataTime;
                
                // Rows are added in returned order with their stored x, so points keep their saved
                // times.
                for (int i =0;i<=TableRowCount -1;i++)
                    {
                        YData = Convert.ToDouble(ds.Tables[0].Rows[i]["YValue"]);
                        DataTime=Convert.ToDouble(ds.Tables[0].Rows[i]["XValue"]);
                        Trend5.cstAddXY(VarID,DataTime,YData);
                    }
                ds.Dispose();
                ds = null;
            }
            else
            {
                MessageBox.Show("Can not open database");
            }
        }

private void btnWriteDataToDatabase_Click(object sender, System.EventArgs e)
{
// Saving is refused unless both variables hold at least one point; the single | evaluates both
// checks.
if(Trend5.Vars[0].CurrentBufIndex==0|Trend5.Vars[1].CurrentBufIndex==0)
{
MessageBox.Show("no data in buffer for one of the variables");
return;
}
string strFileName="";
SaveFileDialog1.AddExtension=true;
SaveFileDialog1.DefaultExt="mdb";
SaveFileDialog1.CheckPathExists=true;
SaveFileDialog1.Filter="(Access Database)*.mdb|*.mdb";
SaveFileDialog1.OverwritePrompt=true;
SaveFileDialog1.FilterIndex=1;
if(SaveFileDialog1.ShowDialog()==DialogResult.OK)
{
strFileName = SaveFileDialog1.FileName;
if (strFileName == "") {  return;  }
}
else
{
return;
}
// Any existing file is removed so the catalog is built from scratch.
if(File.Exists(strFileName)==true )
{
File.Delete(strFileName);
}
// The trailing ";" separates the path from the engine option that CreateAccessDB appends directly;
// "a.mdb" becomes "Data Source=a.mdb;Jet OLEDB:Engine Type=5".
CreateAccessDB(strFileName+";");
WriteDatabase(strFileName);

}
        private void CreateAccessDB(string MDBFilePath)
        {
            //Create Access file path
            ADOX.Catalog cat = new ADOX.Catalog();
            cat.Create("Provider=Microsoft.Jet.OLEDB.4.0;Data Source="+MDBFilePath+"Jet OLEDB:Engine Type=5");
          
            // Tables are numbered from 1, so variable 0 maps to VarItem1, as the read and write
            // code expect.
            for (int i = 1; i <= Trend5.Vars.Count; i++)
                {                    
                    CreateTable("VarItem"+Convert.ToString(i),cat);
                }
            cat = null;
        }
        /// <summary>
        /// Builds a table with an integer ID column and double YValue and XValue columns, the names
        /// that the INSERT and the loader use.
        /// </summary>
        private void CreateTable(string strTableName,ADOX.Catalog cat)
        {
            ADOX.Table tbl = new ADOX.Table();
            // The catalog is set as the table's and each column's parent before they are appended.
            tbl.ParentCatalog = cat; //The ADOX's parent node table ADOX.Catalog(Access Catalog)
            tbl.Name = strTableName;
            ADOX.Column col0 = new ADOX.Column();
            col0.ParentCatalog = cat;     //Define the column properties
            col0.Type = ADOX.DataTypeEnum.adInteger;//'3'
            col0.Name = "ID";
            tbl.Columns.Append(col0, ADOX.DataTypeEnum.adInteger, 0);
            col0 = null;
            
            
            ADOX.Column col1 = new ADOX.Column();
            col1.ParentCatalog = cat;                       //Define the column properties
            col1.Name = "YValue";
            tbl.Columns.Append(col1, ADOX.DataTypeEnum.adDouble, 0);
            col1 = null;

            ADOX.Column col2 = new ADOX.Column();
            col2.ParentCatalog = cat;                       //Define the column properties
            col2.Name = "XValue"; 
            tbl.Columns.Append(col2, ADOX.DataTypeEnum.adDouble, 0); 
            col2 = null;
  
            cat.Tables.Append(tbl); //Add table to the table collection
            tbl = null;
        }
        /// <summary>
        /// Variables are written in index order on one connection, each into its own numbered
        /// table.
        /// </summary>
        private void WriteDatabase(string strFileName)
        {
            string ConnStr = " Provider = Microsoft.Jet.OLEDB.4.0 ; Data Source = " + strFileName;
            OleDbConnection conn = new OleDbConnection(ConnStr);
            conn.Open();
            for (int i = 0; i <= (this.Trend5.Vars.Count - 1); i++)
                {
                    WriteTable(i, conn);
                }
            conn.Close();
            conn = null;
        }
        

        private void WriteTable(int VarID,OleDbConnection conn)
        {
            string strTableName;
            string sqlstr;
            OleDbCommand myCommand = new OleDbCommand();
            double XData = 0;
            double YData = 0;
            int index;
                     // An empty variable leaves its table created but with no rows.
                     if (this.Trend5.Vars[VarID].CurrentBufIndex==0 )
                {
                    return;
                }
            myCommand.Connection = conn;
            strTableName = "VarItem" + Convert.ToString(VarID + 1);
                    // Buffer positions are read from 1 up to CurrentBufIndex inclusive; with
                    // CurrentBufIndex 3, rows get ID 1, 2 and 3.
                    for (index = 1; index <= Trend5.Vars[VarID].CurrentBufIndex; index++)
                        {
                            Trend5.cstGetXYValueFromBuf(VarID, index, ref XData, ref YData);
                            sqlstr = "INSERT INTO " + strTableName + " (ID,YValue,XValue) " +
                                      "VALUES(?,?,?)";
                            myCommand.CommandText = sqlstr;
                            // OLE DB parameters are positional, so they are cleared per row and
                            // added in the column-list order ID, YValue, XValue.
                            myCommand.Parameters.Clear();
                            myCommand.Parameters.AddWithValue("?", index);
                            myCommand.Parameters.AddWithValue("?", YData);
                            myCommand.Parameters.AddWithValue("?", XData);
                            myCommand.ExecuteNonQuery();
                        }
			myCommand.Dispose();
            myCommand=null;
        }
        /// <summary>
        /// Returns the time as fractional days from a fixed base tick count plus 0.5, so noon adds
        /// 0.5 to the day number.
        /// </summary>
        double DateToDouble(DateTime dt)
        {
            System.TimeSpan TS = new System.TimeSpan(dt.Ticks - 599264784000000000);
            return TS.TotalDays+0.5;
        }
        /// <summary>
        /// Inverse of DateToDouble: it subtracts the same 0.5 from the same base, so the two
        /// constants must stay in step.
        /// </summary>
        DateTime DoubleToDate(double dt)
        {
            return new DateTime(599264784000000000).AddDays(dt-0.5);
        }
		#endregion	

        private void btnLeft_Click(object sender, EventArgs e)
        {
            // Five seconds is 1/17280 of a day; moving only XMin widens the view, so a 60-second
            // window becomes 65 seconds.
            Trend5.XMin =Trend5.XMin-0.00005787037037037037037037037037037;
            Trend5.cstSetXDisplay(Trend5.XMin , Trend5.XMax);
            Trend5.cstRedrawDynamic();
        }

        private void btnRight_Click(object sender, EventArgs e)
        {

            // Extends only the right edge by five seconds, widening the window toward later times.
            Trend5.XMax = Trend5.XMax + 0.00005787037037037037037037037037037;
            Trend5.cstSetXDisplay(Trend5.XMin , Trend5.XMax);
            Trend5.cstRedrawDynamic();
        }

        private void frmHistory_FormClosing(object sender, FormClosingEventArgs e)
        {
            // Stops the ticks so no point is added or drawn while the form closes.
            Timer5.Enabled = false;
        }
	}  	//End of Form
} //End of Namespace
