using System.Collections.Specialized;

namespace MDTWSTool.Utility
{
    /// <summary>
    /// Arguments reads the command line switches "/Name=value" and "/Name". The value is everything
    /// after the first '=', so it may itself hold '=' and ','. A switch without a value reads as
    /// "true". The indexer returns null for a switch that was not given.
    /// </summary>
    public class Arguments
    {
        private StringDictionary Parameters = new StringDictionary();

        public Arguments(string[] Args)
        {
            foreach (string Arg in Args)
            {
                if (!Arg.StartsWith("/"))
                {
                    continue;
                }
                int i = Arg.IndexOf('=');
                if (i < 0)
                {
                    Parameters[Arg.Substring(1)] = "true";
                }
                else
                {
                    Parameters[Arg.Substring(1, i - 1)] = Arg.Substring(i + 1);
                }
            }
        }

        public string this[string Param]
        {
            get
            {
                return Parameters[Param];
            }
        }
    }
}
