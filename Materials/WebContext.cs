/*
 * Application web context whose Current property returns the base class's current instance cast to
 * this type.
 */
using System.ServiceModel.DomainServices.Client.ApplicationServices;

namespace Materials
{
    public sealed class WebContext : WebContextBase
    {
        public WebContext()
            : base()
        {
        }

        /// <summary>
        /// Gets the current <see cref="WebContext"/> instance.
        /// </summary>
        public new static WebContext Current
        {
            get { return (WebContext)WebContextBase.Current; }
        }
    }
}
