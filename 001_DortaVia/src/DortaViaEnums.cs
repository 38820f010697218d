/*
 * Defines an import-mode choice and a yes/no right-to-left flag.
 */
namespace DortaVia
{
	public enum ImportType
	{
		ProgramDecide,
		FormatSelected
	}

	public enum RightToLeftLanguage { Yes, No }
}
