/*
 * Holds one set of ambient weather values; the constructor sets temperature to 273 + 20, wind
 * speed to 0 and barometric pressure to 101325.
 */
namespace ContamBase
{
	public class WTHDAT
	{
		public float Tambt;
		public float barpress;
		public float windspd;
		public float winddir;
		public float relhum;
		public float humratio;
		public int humindex;
		public short uwd;
		public short daytyp;
		public short u_t;
		public short u_p;
		public short u_ws;
		
		public WTHDAT()
		{
			Tambt = 273 + 20;
			windspd = 0;
			barpress = 101325;
		}
	}
}
