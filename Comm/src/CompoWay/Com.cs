/*
 * Applies the serial base class to a framed protocol. SendMsg writes a SEND_FRAME as STX, address
 * and command text, ETX and an XOR BCC. RecvMsg reads up to ETX, then one more byte as the BCC,
 * and parses the bytes into a RECV_FRAME. The constructor installs a CompoWayParam, so the base
 * LoadParam and SaveParam serialize the derived settings.
 */
using Comm;
using System;

namespace CompoWay
{
	/// <summary>
	/// test用に抜いただけ
	/// </summary>
	public class Com:ComCtrlBase
	{
		public Com()
		{
			base.Param = new CompoWayParam();

		}
		/// <summary>
		/// Hides the base property and casts base.Param to CompoWayParam; there is no setter at
		/// this level.
		/// </summary>
		public new CompoWayParam Param{
			get{ return (CompoWayParam)base.Param;}
		}

		public int SendMsg(SEND_FRAME msg){
			return this.WriteBytes(msg.GetBytes());
		}
		public int RecvMsg(ref RECV_FRAME msg){
			byte[] buf = new byte[1024*512];
			byte bcc_code =0;

			// res counts bytes up to and including ETX, or is -2 (timeout) or -1 (error), which
			// are returned as is.
			int res=this.ReadBytesWidthTerm(buf,(byte)ETX);
			if(res > 0){
				// One is added to res only when the BCC byte arrives; otherwise bcc_code keeps 0.
				if(0 == this.ReadByte(ref bcc_code)){
					res +=1;
				}
			}else{
				return res;
			}
			if(0 != msg.SetBytes(buf)){
				return -1;
			}
			msg.bcc_code = bcc_code;

			ComCtrlBase.DoDrawEvent();
			return res;
		}
	}
	public class SEND_FRAME{
		public byte stx_code=(byte)ComCtrlBase.STX;
		public string node = "00";
		public string sub_adr = "00";
		public string sid = "0";
		public string command = "0000";
		public string data = "";
		public byte etx_code=(byte)ComCtrlBase.ETX;
		public byte bcc_code = 0;

		public SEND_FRAME(){}
		public SEND_FRAME(string _node, string _sub_adr, string _sid, string _command, string _data){
			this.stx_code=(byte)ComCtrlBase.STX;
			this.node = _node;
			this.sub_adr = _sub_adr;
			this.sid = _sid;
			this.command = _command;
			this.data = _data;
			this.etx_code=(byte)ComCtrlBase.ETX;
			// GetBytes stores the BCC in bcc_code.
			this.GetBytes();
		}
		/// <summary>
		/// Layout is STX, node (up to 2 chars), sub_adr (up to 2), sid (1), command, data, ETX,
		/// BCC. Defaults give 12 bytes with BCC 0x33: nine '0' (0x30) bytes XOR to 0x30, and 0x30 ^
		/// 0x03 = 0x33.
		/// </summary>
		public byte[] GetBytes(){
			return GetBytes(true);
		}
		public byte[] GetBytes(bool bCalcBCC){
			byte[] ret;

			byte[][] buf = new byte[8][];

			buf[0] = new byte[]{stx_code};
			buf[1] = System.Text.Encoding.ASCII.GetBytes(this.node.Substring(0,Math.Min(2,this.node.Length)));
			buf[2] = System.Text.Encoding.ASCII.GetBytes(this.sub_adr.Substring(0,Math.Min(2,this.sub_adr.Length)));
			buf[3] = System.Text.Encoding.ASCII.GetBytes(this.sid.Substring(0,Math.Min(1,this.sid.Length)));
			buf[4] = System.Text.Encoding.ASCII.GetBytes(this.command.Substring(0,this.command.Length));
			buf[5] = System.Text.Encoding.ASCII.GetBytes(this.data);
			buf[6] = new byte[]{etx_code};
			buf[7] = new byte[]{bcc_code};

			ret = ComCtrlBase.PackBytes(buf);
			if(bCalcBCC){
				// Covers every byte after STX through ETX, leaving out the first byte and the
				// placeholder BCC in the last.
				this.bcc_code = ComCtrlBase.CalcBCC(ret,1,ret.Length-2);
				ret[ret.Length-1] = this.bcc_code;
			}
			return ret;
		}
	}
	public class RECV_FRAME{
		/// <summary>
		/// 255 and the "99" strings are the values left when SetBytes has not filled a field.
		/// </summary>
		public byte stx_code=255;
		public string node = "99";
		public string sub_adr = "99";
		public string end_code = "99";
		public string command = "9999";
		public string data = "";
		public byte etx_code=255;
		public byte bcc_code = 255;

		public RECV_FRAME(){}
		/// <summary>
		/// レスポンスバイト配列を分割する。
		/// </summary>
		/// <param name="rcv_byte"></param>
		/// <returns></returns>
		public int SetBytes(byte[] rcv_byte){
			// The array length is checked, not the frame length; RecvMsg passes its 512 KiB
			// buffer.
			int MIN_FRAME_SIZE=9;//最低限のフレームサイズ

			if(rcv_byte.Length < MIN_FRAME_SIZE){
				return -1;
			}
			int cnt=0;
			// cnt counts up to and including the first ETX, or covers the whole array when there
			// is no ETX.
			foreach(byte ch in rcv_byte){
				if(ch == ComCtrlBase.ETX){
					cnt++;
					break;
				}                    
				cnt++;
			}
			byte[] buf = new byte[cnt];
			Array.Copy(rcv_byte,0,buf,0,cnt);

			if(buf[0] != ComCtrlBase.STX){
				return -1;
			}
			this.stx_code = buf[0];
			this.node = System.Text.Encoding.ASCII.GetString(buf,1,2);
			this.sub_adr = System.Text.Encoding.ASCII.GetString(buf,3,2);
			this.end_code = System.Text.Encoding.ASCII.GetString(buf,5,2);
			// Two hex characters, so "0A" gives 10. A non-hex end code throws FormatException,
			// which RecvMsg does not catch.
			int iend_code = int.Parse(end_code,System.Globalization.NumberStyles.AllowHexSpecifier);
			if(iend_code == 0){
				// Works out to buf.Length - 12. For a 16-byte frame, command is at 7 to 10, data
				// at 11 to 14 and ETX at 15.
				int data_len = Math.Max(0,(buf.Length - MIN_FRAME_SIZE - 4 + 1));
				this.command = System.Text.Encoding.ASCII.GetString(buf,7,4);
				this.data = System.Text.Encoding.ASCII.GetString(buf,11,data_len);
			}else{
				this.command = "";
				this.data = "";
			}
			// buf ends at ETX; the BCC is the byte after it, where rcv_byte holds one. RecvMsg reads
			// the BCC on its own and sets it afterwards.
			this.etx_code = buf[buf.Length-1];
			if(cnt < rcv_byte.Length) this.bcc_code = rcv_byte[cnt];
			return 0;
		}
	}
}
