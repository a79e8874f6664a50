/*
 * Lists the three output choices for a PDF: print, preview, save.
 */
namespace GarmeVel
{
	public enum PDFAction
	{
		Print = 0,
		Preview = 1,
		Save = 2
	}
}
