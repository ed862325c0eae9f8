/*
 * Extends the serial settings with a unit number, a title and three reserved strings, each exposed
 * through a getter and setter. When Com installs this type as Param, LoadParam and SaveParam store
 * these values alongside the base settings.
 */
using Comm;

namespace CompoWay
{
	/// <summary>
	/// test用に抜いただけ
	/// </summary>
	public class CompoWayParam:CommParameter
	{
		public int UnitNo{get{ return m_nUnitNo;} set{ m_nUnitNo = value;}}
		public string Title{get{ return m_sTitle;} set{ m_sTitle = value;}}
		//reserved
		public string Reserved1{get{ return m_sReserved1;}set{ m_sReserved1 = value;}}
		public string Reserved2{get{ return m_sReserved2;}set{ m_sReserved2 = value;}}
		public string Reserved3{get{ return m_sReserved3;}set{ m_sReserved3 = value;}}

		private int m_nUnitNo=1;
		private string m_sTitle="this is WT30 Tools";
		private string m_sReserved1="";
		private string m_sReserved2="";
		private string m_sReserved3="";

		public CompoWayParam(){}
	}
}
