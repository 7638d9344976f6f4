/*
 * Maps each node passed through Init to its string reference and hands the node back unchanged.
 */
namespace BOT_EXTRACAO_DADOS_PLATAFORMA
{
    public partial class Main : System.Activities.Activity
    {
        internal System.Collections.Generic.Dictionary<object, string> IdRefDictionary
        {
            get;
            set;
        }

        private object Init(object node, string idRef)
        {
            // Add throws on a null node or one already registered, so each node keeps exactly one
            // reference.
            IdRefDictionary.Add(node, idRef);
            return node;
        }
    }
}
