/*
 * Gathers the library's embedded UI images into one object. The constructor reads each entry from
 * the generated My.Resources class once and stores it in a public field, so a form can take all
 * its pictures from a single instance. The fields are typed object, so callers cast them to the
 * image type they need. Because the fields are public and writable, replacing one changes it for
 * every user of that same instance.
 */
namespace File_Locker_Lib
{
	public class UiImageCatalog
	{
		public object bgmain;

		public object sidepnl;

		/// <summary>
		/// Close, change, main, menu, De, En, update and contact images each come as a numbered set
		/// of three, and some sets also have a D or Disabled entry. This class only stores them and
		/// chooses none.
		/// </summary>
		public object CloseButton1;

		public object CloseButton2;

		public object CloseButton3;

		public object sfile1;

		public object sfile2;

		public object sfile3;

		public object sfileD;

		public object changebtn1;

		public object changebtn2;

		public object changebtn3;

		public object changebtnD;

		public object mainbtn1;

		public object mainbtn2;

		public object mainbtn3;

		/// <summary>
		/// Filled from resource loader1, while logo below is filled from loader2, so here the field
		/// names and resource names do not match.
		/// </summary>
		public object loader;

		public object mainbtnD;

		public object logo;

		/// <summary>
		/// The MenuButton fields take resources mainbtn21 to mainbtn23, not mainbtn1 to mainbtn3,
		/// which already went to the mainbtn fields.
		/// </summary>
		public object MenuButton1;

		public object MenuButton2;

		public object MenuButton3;

		public object MenuButtonDisabled;

		public object DeButton1;

		public object DeButton2;

		public object DeButton3;

		public object EnButton1;

		public object EnButton2;

		public object EnButton3;

		public object EnHeader;

		public object dehdr;

		public object MessageBackground;

		public object About;

		public object FileTextBox;

		public object FileDrop;

		public object EncryptPanel;

		public object ConfirmEncryptPanel;

		public object FileDropDown;

		public object UpdateBackground;

		public object UpdateButton1;

		public object UpdateButton2;

		public object UpdateButton3;

		public object ContactButton1;

		public object ContactButton2;

		public object ContactButton3;

		/// <summary>
		/// Every field is assigned here and nowhere else in this class, so a new field left out of
		/// this list stays null. Each line names one generated resource property, so renaming or
		/// removing a resource breaks compilation at its line rather than at run time. Each new
		/// instance repeats all 45 reads.
		/// </summary>
		public UiImageCatalog()
		{
			bgmain = File_Locker_Lib.My.Resources.Resources.BG1;
			sidepnl = File_Locker_Lib.My.Resources.Resources.sidepnl;
			CloseButton1 = File_Locker_Lib.My.Resources.Resources.closebtn1;
			CloseButton2 = File_Locker_Lib.My.Resources.Resources.closebtn2;
			CloseButton3 = File_Locker_Lib.My.Resources.Resources.closebtn3;
			sfile1 = File_Locker_Lib.My.Resources.Resources.sfile1;
			sfile2 = File_Locker_Lib.My.Resources.Resources.sfile2;
			sfile3 = File_Locker_Lib.My.Resources.Resources.sfile3;
			sfileD = File_Locker_Lib.My.Resources.Resources.sfileD;
			changebtn1 = File_Locker_Lib.My.Resources.Resources.changebtn1;
			changebtn2 = File_Locker_Lib.My.Resources.Resources.changebtn2;
			changebtn3 = File_Locker_Lib.My.Resources.Resources.changebtn3;
			changebtnD = File_Locker_Lib.My.Resources.Resources.changebtnD;
			mainbtn1 = File_Locker_Lib.My.Resources.Resources.mainbtn1;
			mainbtn2 = File_Locker_Lib.My.Resources.Resources.mainbtn2;
			mainbtn3 = File_Locker_Lib.My.Resources.Resources.mainbtn3;
			loader = File_Locker_Lib.My.Resources.Resources.loader1;
			mainbtnD = File_Locker_Lib.My.Resources.Resources.mainbtnD;
			logo = File_Locker_Lib.My.Resources.Resources.loader2;
			MenuButton1 = File_Locker_Lib.My.Resources.Resources.mainbtn21;
			MenuButton2 = File_Locker_Lib.My.Resources.Resources.mainbtn22;
			MenuButton3 = File_Locker_Lib.My.Resources.Resources.mainbtn23;
			MenuButtonDisabled = File_Locker_Lib.My.Resources.Resources.mnD_copy;
			DeButton1 = File_Locker_Lib.My.Resources.Resources.de1;
			DeButton2 = File_Locker_Lib.My.Resources.Resources.de2;
			DeButton3 = File_Locker_Lib.My.Resources.Resources.de3;
			EnButton1 = File_Locker_Lib.My.Resources.Resources.en1;
			EnButton2 = File_Locker_Lib.My.Resources.Resources.en2;
			EnButton3 = File_Locker_Lib.My.Resources.Resources.en3;
			EnHeader = File_Locker_Lib.My.Resources.Resources.enhdr;
			dehdr = File_Locker_Lib.My.Resources.Resources.dehdr;
			MessageBackground = File_Locker_Lib.My.Resources.Resources.msgbg;
			About = File_Locker_Lib.My.Resources.Resources.about;
			FileTextBox = File_Locker_Lib.My.Resources.Resources.fte;
			FileDrop = File_Locker_Lib.My.Resources.Resources.fd;
			EncryptPanel = File_Locker_Lib.My.Resources.Resources.ep;
			ConfirmEncryptPanel = File_Locker_Lib.My.Resources.Resources.cep;
			FileDropDown = File_Locker_Lib.My.Resources.Resources.ftdd;
			// The field name is what callers use. Renaming it leaves the resource lookup on this
			// line unchanged.
			UpdateBackground = File_Locker_Lib.My.Resources.Resources.bc9d09b0ea186165ef43f68e3063f7b2;
			UpdateButton1 = File_Locker_Lib.My.Resources.Resources.updbtn1;
			UpdateButton2 = File_Locker_Lib.My.Resources.Resources.updbtn2;
			UpdateButton3 = File_Locker_Lib.My.Resources.Resources.updbtn3;
			ContactButton1 = File_Locker_Lib.My.Resources.Resources.cntct1;
			ContactButton2 = File_Locker_Lib.My.Resources.Resources.cntct2;
			ContactButton3 = File_Locker_Lib.My.Resources.Resources.cntct3;
		}
	}
}
