namespace Materials.Web {
    using System;
    using System.ComponentModel.DataAnnotations;
    using System.ServiceModel.DomainServices.Client;
    using System.ServiceModel.DomainServices.Client.ApplicationServices;
    
    
    /// <summary>
    /// Represents the DomainContext corresponding to 'DS_Materials' DomainService.
    /// </summary>
    public sealed class DS_Materials : DomainContext {
        
        /// <summary>
        /// Initializes a new instance of the <see cref="DS_Materials"/> class.
        /// </summary>
        public DS_Materials() : 
                this(new WebDomainClient<IDS_MaterialsContract>(new System.Uri("Materials-Web-DS_Materials.svc", UriKind.Relative))) {
        }
        
        /// <summary>
        /// Initializes a new instance of the <see cref="DS_Materials"/> class.
        /// </summary>
        /// <param name="serviceUri">URI of the service where requests are sent.</param>
        public DS_Materials(System.Uri serviceUri) : 
                this(new WebDomainClient<IDS_MaterialsContract>(serviceUri)) {
        }
        
        /// <summary>
        /// Initializes a new instance of the <see cref="DS_Materials"/> class.
        /// </summary>
        /// <param name="domainClient">The DomainClient instance to be used by the context</param>
        public DS_Materials(DomainClient domainClient) : 
                base(domainClient) {
        }
        
        /// <summary>
        /// Gets the set of <see cref="instock"/> entities that can be queried using this DomainContext instance.
        /// </summary>
        public EntitySet<instock> instocks {
            get {
                // Each accessor returns the one set held by the container, so loaded entities
                // accumulate there across loads unless the load option or clearing says otherwise.
                return base.EntityContainer.GetEntitySet<instock>();
            }
        }
        
        /// <summary>
        /// Gets the set of <see cref="MyIN"/> entities that can be queried using this DomainContext instance.
        /// </summary>
        public EntitySet<MyIN> MyINs {
            get {
                return base.EntityContainer.GetEntitySet<MyIN>();
            }
        }
        
        /// <summary>
        /// Gets the set of <see cref="MYio"/> entities that can be queried using this DomainContext instance.
        /// </summary>
        public EntitySet<MYio> MYios {
            get {
                return base.EntityContainer.GetEntitySet<MYio>();
            }
        }
        
        /// <summary>
        /// Gets the set of <see cref="MyOUT"/> entities that can be queried using this DomainContext instance.
        /// </summary>
        public EntitySet<MyOUT> MyOUTs {
            get {
                return base.EntityContainer.GetEntitySet<MyOUT>();
            }
        }
        
        /// <summary>
        /// Gets the set of <see cref="outstock"/> entities that can be queried using this DomainContext instance.
        /// </summary>
        public EntitySet<outstock> outstocks {
            get {
                return base.EntityContainer.GetEntitySet<outstock>();
            }
        }
        
        /// <summary>
        /// Gets the set of <see cref="products"/> entities that can be queried using this DomainContext instance.
        /// </summary>
        public EntitySet<products> products {
            get {
                return base.EntityContainer.GetEntitySet<products>();
            }
        }
        
        /// <summary>
        /// Gets the set of <see cref="users"/> entities that can be queried using this DomainContext instance.
        /// </summary>
        public EntitySet<users> users {
            get {
                return base.EntityContainer.GetEntitySet<users>();
            }
        }
        
        /// <summary>
        /// Creates a new <see cref="EntityQuery`1"/> that queries the <see cref="instock"/> entities.
        /// </summary>
        public EntityQuery<instock> GetInstockQuery() {
            // ValidateMethod checks the arguments against any validation attributes on this method
            // before a query is built. With no parameters, null is passed rather than an empty
            // dictionary.
            this.ValidateMethod("GetInstockQuery", null);
            // The two flags mean the query has no side effects and can be composed. Because it has
            // no side effects, it goes out as the HTTP GET that WebGet allows on the contract.
            // Because it is composable, callers can add Where, OrderBy, Skip or Take on the client
            // before loading.
            return base.CreateQuery<instock>("GetInstock", null, false, true);
        }
        
        /// <summary>
        /// Creates a new <see cref="EntityQuery`1"/> that queries the <see cref="MyIN"/> entities using the specified parameters.
        /// </summary>
        public EntityQuery<MyIN> GetMyINQuery(string[] spV) {
            // The dictionary keys must match the server method's parameter names exactly. Renaming
            // "spV" on one side only breaks the call at run time, not at compile time.
            System.Collections.Generic.Dictionary<string, object> parameters = new System.Collections.Generic.Dictionary<string, object>();
            parameters.Add("spV", spV);
            this.ValidateMethod("GetMyINQuery", parameters);
            // This is a GET query, so spV is serialized into the request URL. A long array or long
            // strings can exceed URL length limits, unlike the POST-based invoke operations below.
            return base.CreateQuery<MyIN>("GetMyIN", parameters, false, true);
        }
        
        /// <summary>
        /// Creates a new <see cref="EntityQuery`1"/> that queries the <see cref="MYio"/> entities using the specified parameters.
        /// </summary>
        public EntityQuery<MYio> GetMyIOQuery(string[] spV) {
            System.Collections.Generic.Dictionary<string, object> parameters = new System.Collections.Generic.Dictionary<string, object>();
            parameters.Add("spV", spV);
            this.ValidateMethod("GetMyIOQuery", parameters);
            // The operation name string is "GetMyIO" while the method is GetMyIOQuery and the
            // entity is MYio. Only the string has to match the service and contract.
            return base.CreateQuery<MYio>("GetMyIO", parameters, false, true);
        }
        
        /// <summary>
        /// Creates a new <see cref="EntityQuery`1"/> that queries the <see cref="MyOUT"/> entities using the specified parameters.
        /// </summary>
        public EntityQuery<MyOUT> GetMyOUTQuery(string[] spV) {
            System.Collections.Generic.Dictionary<string, object> parameters = new System.Collections.Generic.Dictionary<string, object>();
            parameters.Add("spV", spV);
            this.ValidateMethod("GetMyOUTQuery", parameters);
            return base.CreateQuery<MyOUT>("GetMyOUT", parameters, false, true);
        }
        
        /// <summary>
        /// Creates a new <see cref="EntityQuery`1"/> that queries the <see cref="outstock"/> entities.
        /// </summary>
        public EntityQuery<outstock> GetOutstockQuery() {
            this.ValidateMethod("GetOutstockQuery", null);
            return base.CreateQuery<outstock>("GetOutstock", null, false, true);
        }
        
        /// <summary>
        /// Creates a new <see cref="EntityQuery`1"/> that queries the <see cref="products"/> entities.
        /// </summary>
        public EntityQuery<products> GetProductsQuery() {
            this.ValidateMethod("GetProductsQuery", null);
            return base.CreateQuery<products>("GetProducts", null, false, true);
        }
        
        /// <summary>
        /// Creates a new <see cref="EntityQuery`1"/> that queries the <see cref="users"/> entities.
        /// </summary>
        public EntityQuery<users> GetUsersQuery() {
            this.ValidateMethod("GetUsersQuery", null);
            return base.CreateQuery<users>("GetUsers", null, false, true);
        }
        
        /// <summary>
        /// Asynchronously invokes the 'ChangePassWord' operation using the specified parameters. When the operation has completed, the optional callback is invoked. The optional
        /// 'userState' parameter enables the caller to pass custom state to the callback. The 'InvokeOperation{bool}.Value'
        /// property will contain the result of the operation.
        /// </summary>
        public InvokeOperation<bool> ChangePassWord(string user, string oldpwd, string newpwd, System.Action<InvokeOperation<System.Boolean>> callback, object userState) {
            System.Collections.Generic.Dictionary<string, object> parameters = new System.Collections.Generic.Dictionary<string, object>();
            parameters.Add("user", user);
            parameters.Add("oldpwd", oldpwd);
            parameters.Add("newpwd", newpwd);
            this.ValidateMethod("ChangePassWord", parameters);
            // hasSideEffects is true, so this call is not sent as a GET. The result is only in
            // Value after the operation completes. The callback runs when it finishes, whether it
            // succeeded or failed, so callers must check HasError before reading Value.
            return base.InvokeOperation<System.Boolean>("ChangePassWord", typeof(bool), parameters, true, callback, userState);
        }
        
        /// <summary>
        /// Invokes the 'ChangePassWord' operation using the specified parameters. When the operation has completed, the optional callback is invoked. The optional
        /// 'userState' parameter enables the caller to pass custom state to the callback. The 'InvokeOperation{bool}.Value'
        /// property will contain the result of the operation.
        /// </summary>
        public InvokeOperation<System.Boolean> ChangePassWord(string user, string oldpwd, string newpwd) {
            // This overload still does not block. It returns an operation that is not yet
            // complete. Reading Value right away gives the default false, not the server's answer.
            // Callers must wait for the Completed event or use the callback overload.
            System.Collections.Generic.Dictionary<string, object> parameters = new System.Collections.Generic.Dictionary<string, object>();
            parameters.Add("user", user);
            parameters.Add("oldpwd", oldpwd);
            parameters.Add("newpwd", newpwd);
            this.ValidateMethod("ChangePassWord", parameters);
            // It passes null for both the callback and the user state. This is the only difference
            // from the overload above.
            return this.InvokeOperation<System.Boolean>("ChangePassWord", typeof(bool), parameters, true, null, null);
        }
        
        /// <summary>
        /// Asynchronously invokes the 'CheckLoginUser' operation using the specified parameters. When the operation has completed, the optional callback is invoked. The optional
        /// 'userState' parameter enables the caller to pass custom state to the callback. The 'InvokeOperation{bool}.Value'
        /// property will contain the result of the operation.
        /// </summary>
        public InvokeOperation<bool> CheckLoginUser(string userid, string pwd, System.Action<InvokeOperation<System.Boolean>> callback, object userState) {
            // The user id and password go to the service as plain operation parameters. Any
            // protection in transit depends on the service URI's scheme, not on this code.
            System.Collections.Generic.Dictionary<string, object> parameters = new System.Collections.Generic.Dictionary<string, object>();
            parameters.Add("userid", userid);
            parameters.Add("pwd", pwd);
            this.ValidateMethod("CheckLoginUser", parameters);
            return base.InvokeOperation<System.Boolean>("CheckLoginUser", typeof(bool), parameters, true, callback, userState);
        }
        
        /// <summary>
        /// Invokes the 'CheckLoginUser' operation using the specified parameters. When the operation has completed, the optional callback is invoked. The optional
        /// 'userState' parameter enables the caller to pass custom state to the callback. The 'InvokeOperation{bool}.Value'
        /// property will contain the result of the operation.
        /// </summary>
        public InvokeOperation<System.Boolean> CheckLoginUser(string userid, string pwd) {
            System.Collections.Generic.Dictionary<string, object> parameters = new System.Collections.Generic.Dictionary<string, object>();
            parameters.Add("userid", userid);
            parameters.Add("pwd", pwd);
            this.ValidateMethod("CheckLoginUser", parameters);
            // A false Value can mean the server rejected the login or that the operation has not
            // finished yet. Check IsComplete and HasError before treating false as a failed login.
            return this.InvokeOperation<System.Boolean>("CheckLoginUser", typeof(bool), parameters, true, null, null);
        }
        
        /// <summary>
        /// Asynchronously invokes the 'DeleteIn' operation using the specified parameters. When the operation has completed, the optional callback is invoked. The optional
        /// 'userState' parameter enables the caller to pass custom state to the callback. The 'InvokeOperation{bool}.Value'
        /// property will contain the result of the operation.
        /// </summary>
        public InvokeOperation<bool> DeleteIn(string ID, System.Action<InvokeOperation<System.Boolean>> callback, object userState) {
            // ID is sent as a string. Whatever format the server expects for it is not checked
            // here, apart from attribute validation in ValidateMethod.
            System.Collections.Generic.Dictionary<string, object> parameters = new System.Collections.Generic.Dictionary<string, object>();
            parameters.Add("ID", ID);
            this.ValidateMethod("DeleteIn", parameters);
            // This removes data on the server but does not touch the local instocks or MyINs sets.
            // Those sets keep any already loaded entities until they are reloaded or cleared.
            return base.InvokeOperation<System.Boolean>("DeleteIn", typeof(bool), parameters, true, callback, userState);
        }
        
        /// <summary>
        /// Invokes the 'DeleteIn' operation using the specified parameters. When the operation has completed, the optional callback is invoked. The optional
        /// 'userState' parameter enables the caller to pass custom state to the callback. The 'InvokeOperation{bool}.Value'
        /// property will contain the result of the operation.
        /// </summary>
        public InvokeOperation<System.Boolean> DeleteIn(string ID) {
            System.Collections.Generic.Dictionary<string, object> parameters = new System.Collections.Generic.Dictionary<string, object>();
            parameters.Add("ID", ID);
            this.ValidateMethod("DeleteIn", parameters);
            // As with the other parameter-less callback overloads, the delete has only been
            // started when this returns.
            return this.InvokeOperation<System.Boolean>("DeleteIn", typeof(bool), parameters, true, null, null);
        }
        
        /// <summary>
        /// Asynchronously invokes the 'DeleteOut' operation using the specified parameters. When the operation has completed, the optional callback is invoked. The optional
        /// 'userState' parameter enables the caller to pass custom state to the callback. The 'InvokeOperation{bool}.Value'
        /// property will contain the result of the operation.
        /// </summary>
        public InvokeOperation<bool> DeleteOut(string ID, System.Action<InvokeOperation<System.Boolean>> callback, object userState) {
            System.Collections.Generic.Dictionary<string, object> parameters = new System.Collections.Generic.Dictionary<string, object>();
            parameters.Add("ID", ID);
            this.ValidateMethod("DeleteOut", parameters);
            // The server's bool result comes back in Value. The client takes no further action on
            // it here.
            return base.InvokeOperation<System.Boolean>("DeleteOut", typeof(bool), parameters, true, callback, userState);
        }
        
        /// <summary>
        /// Invokes the 'DeleteOut' operation using the specified parameters. When the operation has completed, the optional callback is invoked. The optional
        /// 'userState' parameter enables the caller to pass custom state to the callback. The 'InvokeOperation{bool}.Value'
        /// property will contain the result of the operation.
        /// </summary>
        public InvokeOperation<System.Boolean> DeleteOut(string ID) {
            System.Collections.Generic.Dictionary<string, object> parameters = new System.Collections.Generic.Dictionary<string, object>();
            parameters.Add("ID", ID);
            this.ValidateMethod("DeleteOut", parameters);
            return this.InvokeOperation<System.Boolean>("DeleteOut", typeof(bool), parameters, true, null, null);
        }
        
        /// <summary>
        /// Asynchronously invokes the 'DeletePro' operation using the specified parameters. When the operation has completed, the optional callback is invoked. The optional
        /// 'userState' parameter enables the caller to pass custom state to the callback. The 'InvokeOperation{bool}.Value'
        /// property will contain the result of the operation.
        /// </summary>
        public InvokeOperation<bool> DeletePro(string ID, System.Action<InvokeOperation<System.Boolean>> callback, object userState) {
            System.Collections.Generic.Dictionary<string, object> parameters = new System.Collections.Generic.Dictionary<string, object>();
            parameters.Add("ID", ID);
            this.ValidateMethod("DeletePro", parameters);
            // Deleting a product here does not update entities already loaded into the products
            // set.
            return base.InvokeOperation<System.Boolean>("DeletePro", typeof(bool), parameters, true, callback, userState);
        }
        
        /// <summary>
        /// Invokes the 'DeletePro' operation using the specified parameters. When the operation has completed, the optional callback is invoked. The optional
        /// 'userState' parameter enables the caller to pass custom state to the callback. The 'InvokeOperation{bool}.Value'
        /// property will contain the result of the operation.
        /// </summary>
        public InvokeOperation<System.Boolean> DeletePro(string ID) {
            System.Collections.Generic.Dictionary<string, object> parameters = new System.Collections.Generic.Dictionary<string, object>();
            parameters.Add("ID", ID);
            this.ValidateMethod("DeletePro", parameters);
            return this.InvokeOperation<System.Boolean>("DeletePro", typeof(bool), parameters, true, null, null);
        }
        
        /// <summary>
        /// Asynchronously invokes the 'InsertMarterial' operation using the specified parameters. When the operation has completed, the optional callback is invoked. The optional
        /// 'userState' parameter enables the caller to pass custom state to the callback. The 'InvokeOperation{bool}.Value'
        /// property will contain the result of the operation.
        /// </summary>
        public InvokeOperation<bool> InsertMarterial(string[] spV, System.Action<InvokeOperation<System.Boolean>> callback, object userState) {
            // The operation name keeps the spelling "InsertMarterial". The string, the contract
            // method names and the server operation must all agree, so correcting the spelling on
            // one side alone breaks the call.
            System.Collections.Generic.Dictionary<string, object> parameters = new System.Collections.Generic.Dictionary<string, object>();
            parameters.Add("spV", spV);
            this.ValidateMethod("InsertMarterial", parameters);
            // spV is passed as one string array. The order and meaning of its elements are set by
            // the server, and no length or content check happens on the client beyond
            // ValidateMethod.
            return base.InvokeOperation<System.Boolean>("InsertMarterial", typeof(bool), parameters, true, callback, userState);
        }
        
        /// <summary>
        /// Invokes the 'InsertMarterial' operation using the specified parameters. When the operation has completed, the optional callback is invoked. The optional
        /// 'userState' parameter enables the caller to pass custom state to the callback. The 'InvokeOperation{bool}.Value'
        /// property will contain the result of the operation.
        /// </summary>
        public InvokeOperation<System.Boolean> InsertMarterial(string[] spV) {
            System.Collections.Generic.Dictionary<string, object> parameters = new System.Collections.Generic.Dictionary<string, object>();
            parameters.Add("spV", spV);
            this.ValidateMethod("InsertMarterial", parameters);
            return this.InvokeOperation<System.Boolean>("InsertMarterial", typeof(bool), parameters, true, null, null);
        }
        
        /// <summary>
        /// Asynchronously invokes the 'InsertOutMarterial' operation using the specified parameters. When the operation has completed, the optional callback is invoked. The optional
        /// 'userState' parameter enables the caller to pass custom state to the callback. The 'InvokeOperation{bool}.Value'
        /// property will contain the result of the operation.
        /// </summary>
        public InvokeOperation<bool> InsertOutMarterial(string[] spV, System.Action<InvokeOperation<System.Boolean>> callback, object userState) {
            System.Collections.Generic.Dictionary<string, object> parameters = new System.Collections.Generic.Dictionary<string, object>();
            parameters.Add("spV", spV);
            this.ValidateMethod("InsertOutMarterial", parameters);
            // Inserted rows do not appear in the local sets. Reload the relevant query to see
            // them.
            return base.InvokeOperation<System.Boolean>("InsertOutMarterial", typeof(bool), parameters, true, callback, userState);
        }
        
        /// <summary>
        /// Invokes the 'InsertOutMarterial' operation using the specified parameters. When the operation has completed, the optional callback is invoked. The optional
        /// 'userState' parameter enables the caller to pass custom state to the callback. The 'InvokeOperation{bool}.Value'
        /// property will contain the result of the operation.
        /// </summary>
        public InvokeOperation<System.Boolean> InsertOutMarterial(string[] spV) {
            System.Collections.Generic.Dictionary<string, object> parameters = new System.Collections.Generic.Dictionary<string, object>();
            parameters.Add("spV", spV);
            this.ValidateMethod("InsertOutMarterial", parameters);
            return this.InvokeOperation<System.Boolean>("InsertOutMarterial", typeof(bool), parameters, true, null, null);
        }
        
        /// <summary>
        /// Asynchronously invokes the 'InsertPro' operation using the specified parameters. When the operation has completed, the optional callback is invoked. The optional
        /// 'userState' parameter enables the caller to pass custom state to the callback. The 'InvokeOperation{bool}.Value'
        /// property will contain the result of the operation.
        /// </summary>
        public InvokeOperation<bool> InsertPro(string[] spV, System.Action<InvokeOperation<System.Boolean>> callback, object userState) {
            System.Collections.Generic.Dictionary<string, object> parameters = new System.Collections.Generic.Dictionary<string, object>();
            parameters.Add("spV", spV);
            this.ValidateMethod("InsertPro", parameters);
            // As with the other inserts, a true or false result is only meaningful after
            // completion and when HasError is false.
            return base.InvokeOperation<System.Boolean>("InsertPro", typeof(bool), parameters, true, callback, userState);
        }
        
        /// <summary>
        /// Invokes the 'InsertPro' operation using the specified parameters. When the operation has completed, the optional callback is invoked. The optional
        /// 'userState' parameter enables the caller to pass custom state to the callback. The 'InvokeOperation{bool}.Value'
        /// property will contain the result of the operation.
        /// </summary>
        public InvokeOperation<System.Boolean> InsertPro(string[] spV) {
            System.Collections.Generic.Dictionary<string, object> parameters = new System.Collections.Generic.Dictionary<string, object>();
            parameters.Add("spV", spV);
            this.ValidateMethod("InsertPro", parameters);
            return this.InvokeOperation<System.Boolean>("InsertPro", typeof(bool), parameters, true, null, null);
        }

		/// <summary>
        /// Creates a new instance of the <see cref="EntityContainer"/> type that is used by the 
        /// <see cref="DS_Materials"/> to store entity sets.
        /// </summary>
        protected override EntityContainer CreateEntityContainer() {
            // The base class calls this once to get its container. The sets must be created in the
            // container's constructor, otherwise GetEntitySet fails for that type.
            return new DS_MaterialsEntityContainer();
        }

        /// <summary>
        /// Represents the named endpoint for the DS_Materials domain service.
        /// </summary>
        [System.ServiceModel.ServiceContractAttribute()]
        public interface IDS_MaterialsContract {
            
            /// <summary>
            /// The Begin/End pair follows the asynchronous pattern WCF expects. The Action and
            /// ReplyAction strings must match the server's, or the messages are not routed.
            /// </summary>
            [System.ServiceModel.OperationContractAttribute(AsyncPattern=true, Action="http://tempuri.org/DS_Materials/ChangePassWord", ReplyAction="http://tempuri.org/DS_Materials/ChangePassWordResponse")]
            [System.ServiceModel.FaultContractAttribute(typeof(System.ServiceModel.DomainServices.Client.DomainServiceFault), Action="http://tempuri.org/DS_Materials/ChangePassWordDomainServiceFault", Name="DomainServiceFault", Namespace="DomainServices")]
            System.IAsyncResult BeginChangePassWord(string user, string oldpwd, string newpwd, System.AsyncCallback callback, object asyncState);
            
            /// <summary>
            /// Each End method's return type must match the server's result. Write operations
            /// return bool; queries return a QueryResult of the entity type.
            /// </summary>
            bool EndChangePassWord(System.IAsyncResult result);
            
            [System.ServiceModel.OperationContractAttribute(AsyncPattern=true, Action="http://tempuri.org/DS_Materials/CheckLoginUser", ReplyAction="http://tempuri.org/DS_Materials/CheckLoginUserResponse")]
            [System.ServiceModel.FaultContractAttribute(typeof(System.ServiceModel.DomainServices.Client.DomainServiceFault), Action="http://tempuri.org/DS_Materials/CheckLoginUserDomainServiceFault", Name="DomainServiceFault", Namespace="DomainServices")]
            System.IAsyncResult BeginCheckLoginUser(string userid, string pwd, System.AsyncCallback callback, object asyncState);
            
            bool EndCheckLoginUser(System.IAsyncResult result);
            
            [System.ServiceModel.OperationContractAttribute(AsyncPattern=true, Action="http://tempuri.org/DS_Materials/DeleteIn", ReplyAction="http://tempuri.org/DS_Materials/DeleteInResponse")]
            [System.ServiceModel.FaultContractAttribute(typeof(System.ServiceModel.DomainServices.Client.DomainServiceFault), Action="http://tempuri.org/DS_Materials/DeleteInDomainServiceFault", Name="DomainServiceFault", Namespace="DomainServices")]
            System.IAsyncResult BeginDeleteIn(string ID, System.AsyncCallback callback, object asyncState);
            
            bool EndDeleteIn(System.IAsyncResult result);
            
            [System.ServiceModel.OperationContractAttribute(AsyncPattern=true, Action="http://tempuri.org/DS_Materials/DeleteOut", ReplyAction="http://tempuri.org/DS_Materials/DeleteOutResponse")]
            [System.ServiceModel.FaultContractAttribute(typeof(System.ServiceModel.DomainServices.Client.DomainServiceFault), Action="http://tempuri.org/DS_Materials/DeleteOutDomainServiceFault", Name="DomainServiceFault", Namespace="DomainServices")]
            System.IAsyncResult BeginDeleteOut(string ID, System.AsyncCallback callback, object asyncState);
            
            bool EndDeleteOut(System.IAsyncResult result);
            
            [System.ServiceModel.OperationContractAttribute(AsyncPattern=true, Action="http://tempuri.org/DS_Materials/DeletePro", ReplyAction="http://tempuri.org/DS_Materials/DeleteProResponse")]
            [System.ServiceModel.FaultContractAttribute(typeof(System.ServiceModel.DomainServices.Client.DomainServiceFault), Action="http://tempuri.org/DS_Materials/DeleteProDomainServiceFault", Name="DomainServiceFault", Namespace="DomainServices")]
            System.IAsyncResult BeginDeletePro(string ID, System.AsyncCallback callback, object asyncState);
            
            bool EndDeletePro(System.IAsyncResult result);
            
            /// <summary>
            /// WebGet marks the read operations as callable by HTTP GET. That is why only the
            /// queries carry it, and the side-effecting operations do not.
            /// </summary>
            [System.ServiceModel.OperationContractAttribute(AsyncPattern=true, Action="http://tempuri.org/DS_Materials/GetInstock", ReplyAction="http://tempuri.org/DS_Materials/GetInstockResponse")]
            [System.ServiceModel.Web.WebGetAttribute()]
            [System.ServiceModel.FaultContractAttribute(typeof(System.ServiceModel.DomainServices.Client.DomainServiceFault), Action="http://tempuri.org/DS_Materials/GetInstockDomainServiceFault", Name="DomainServiceFault", Namespace="DomainServices")]
            System.IAsyncResult BeginGetInstock(System.AsyncCallback callback, object asyncState);
            
            /// <summary>
            /// QueryResult carries the entities plus any included related entities and a total
            /// count. RIA Services merges these into the matching entity sets.
            /// </summary>
            System.ServiceModel.DomainServices.Client.QueryResult<instock> EndGetInstock(System.IAsyncResult result);
            
            /// <summary>
            /// The spV array here must line up with the parameter added under "spV" in
            /// GetMyINQuery.
            /// </summary>
            [System.ServiceModel.OperationContractAttribute(AsyncPattern=true, Action="http://tempuri.org/DS_Materials/GetMyIN", ReplyAction="http://tempuri.org/DS_Materials/GetMyINResponse")]
            [System.ServiceModel.Web.WebGetAttribute()]
            [System.ServiceModel.FaultContractAttribute(typeof(System.ServiceModel.DomainServices.Client.DomainServiceFault), Action="http://tempuri.org/DS_Materials/GetMyINDomainServiceFault", Name="DomainServiceFault", Namespace="DomainServices")]
            System.IAsyncResult BeginGetMyIN(string[] spV, System.AsyncCallback callback, object asyncState);
            
            System.ServiceModel.DomainServices.Client.QueryResult<MyIN> EndGetMyIN(System.IAsyncResult result);
            
            [System.ServiceModel.OperationContractAttribute(AsyncPattern=true, Action="http://tempuri.org/DS_Materials/GetMyIO", ReplyAction="http://tempuri.org/DS_Materials/GetMyIOResponse")]
            [System.ServiceModel.Web.WebGetAttribute()]
            [System.ServiceModel.FaultContractAttribute(typeof(System.ServiceModel.DomainServices.Client.DomainServiceFault), Action="http://tempuri.org/DS_Materials/GetMyIODomainServiceFault", Name="DomainServiceFault", Namespace="DomainServices")]
            System.IAsyncResult BeginGetMyIO(string[] spV, System.AsyncCallback callback, object asyncState);
            
            System.ServiceModel.DomainServices.Client.QueryResult<MYio> EndGetMyIO(System.IAsyncResult result);
            
            [System.ServiceModel.OperationContractAttribute(AsyncPattern=true, Action="http://tempuri.org/DS_Materials/GetMyOUT", ReplyAction="http://tempuri.org/DS_Materials/GetMyOUTResponse")]
            [System.ServiceModel.Web.WebGetAttribute()]
            [System.ServiceModel.FaultContractAttribute(typeof(System.ServiceModel.DomainServices.Client.DomainServiceFault), Action="http://tempuri.org/DS_Materials/GetMyOUTDomainServiceFault", Name="DomainServiceFault", Namespace="DomainServices")]
            System.IAsyncResult BeginGetMyOUT(string[] spV, System.AsyncCallback callback, object asyncState);
            
            System.ServiceModel.DomainServices.Client.QueryResult<MyOUT> EndGetMyOUT(System.IAsyncResult result);
            
            [System.ServiceModel.OperationContractAttribute(AsyncPattern=true, Action="http://tempuri.org/DS_Materials/GetOutstock", ReplyAction="http://tempuri.org/DS_Materials/GetOutstockResponse")]
            [System.ServiceModel.Web.WebGetAttribute()]
            [System.ServiceModel.FaultContractAttribute(typeof(System.ServiceModel.DomainServices.Client.DomainServiceFault), Action="http://tempuri.org/DS_Materials/GetOutstockDomainServiceFault", Name="DomainServiceFault", Namespace="DomainServices")]
            System.IAsyncResult BeginGetOutstock(System.AsyncCallback callback, object asyncState);
            
            System.ServiceModel.DomainServices.Client.QueryResult<outstock> EndGetOutstock(System.IAsyncResult result);
            
            [System.ServiceModel.OperationContractAttribute(AsyncPattern=true, Action="http://tempuri.org/DS_Materials/GetProducts", ReplyAction="http://tempuri.org/DS_Materials/GetProductsResponse")]
            [System.ServiceModel.Web.WebGetAttribute()]
            [System.ServiceModel.FaultContractAttribute(typeof(System.ServiceModel.DomainServices.Client.DomainServiceFault), Action="http://tempuri.org/DS_Materials/GetProductsDomainServiceFault", Name="DomainServiceFault", Namespace="DomainServices")]
            System.IAsyncResult BeginGetProducts(System.AsyncCallback callback, object asyncState);
            
            System.ServiceModel.DomainServices.Client.QueryResult<products> EndGetProducts(System.IAsyncResult result);
            
            [System.ServiceModel.OperationContractAttribute(AsyncPattern=true, Action="http://tempuri.org/DS_Materials/GetUsers", ReplyAction="http://tempuri.org/DS_Materials/GetUsersResponse")]
            [System.ServiceModel.Web.WebGetAttribute()]
            [System.ServiceModel.FaultContractAttribute(typeof(System.ServiceModel.DomainServices.Client.DomainServiceFault), Action="http://tempuri.org/DS_Materials/GetUsersDomainServiceFault", Name="DomainServiceFault", Namespace="DomainServices")]
            System.IAsyncResult BeginGetUsers(System.AsyncCallback callback, object asyncState);
            
            System.ServiceModel.DomainServices.Client.QueryResult<users> EndGetUsers(System.IAsyncResult result);
            
            /// <summary>
            /// Insert and delete operations have no WebGet, so they are only sent as POST, matching
            /// hasSideEffects true in the client calls.
            /// </summary>
            [System.ServiceModel.OperationContractAttribute(AsyncPattern=true, Action="http://tempuri.org/DS_Materials/InsertMarterial", ReplyAction="http://tempuri.org/DS_Materials/InsertMarterialResponse")]
            [System.ServiceModel.FaultContractAttribute(typeof(System.ServiceModel.DomainServices.Client.DomainServiceFault), Action="http://tempuri.org/DS_Materials/InsertMarterialDomainServiceFault", Name="DomainServiceFault", Namespace="DomainServices")]
            System.IAsyncResult BeginInsertMarterial(string[] spV, System.AsyncCallback callback, object asyncState);
            
            bool EndInsertMarterial(System.IAsyncResult result);
            
            [System.ServiceModel.OperationContractAttribute(AsyncPattern=true, Action="http://tempuri.org/DS_Materials/InsertOutMarterial", ReplyAction="http://tempuri.org/DS_Materials/InsertOutMarterialResponse")]
            [System.ServiceModel.FaultContractAttribute(typeof(System.ServiceModel.DomainServices.Client.DomainServiceFault), Action="http://tempuri.org/DS_Materials/InsertOutMarterialDomainServiceFault", Name="DomainServiceFault", Namespace="DomainServices")]
            System.IAsyncResult BeginInsertOutMarterial(string[] spV, System.AsyncCallback callback, object asyncState);
            
            bool EndInsertOutMarterial(System.IAsyncResult result);
            
            [System.ServiceModel.OperationContractAttribute(AsyncPattern=true, Action="http://tempuri.org/DS_Materials/InsertPro", ReplyAction="http://tempuri.org/DS_Materials/InsertProResponse")]
            [System.ServiceModel.FaultContractAttribute(typeof(System.ServiceModel.DomainServices.Client.DomainServiceFault), Action="http://tempuri.org/DS_Materials/InsertProDomainServiceFault", Name="DomainServiceFault", Namespace="DomainServices")]
            System.IAsyncResult BeginInsertPro(string[] spV, System.AsyncCallback callback, object asyncState);
            
            bool EndInsertPro(System.IAsyncResult result);
        }
        
        /// <summary>
        /// Holds the entity set instances returned by the DS_Materials domain service.
        /// </summary>
        internal sealed class DS_MaterialsEntityContainer : EntityContainer {
            
            /// <summary>
            /// Initializes a new instance of the DS_MaterialsEntityContainer class.
            /// </summary>
            public DS_MaterialsEntityContainer() {
                // Every set is created with EntitySetOperations.None, so the client cannot add,
                // edit or remove these entities and SubmitChanges has nothing to send. All writes
                // go through the Insert and Delete invoke operations instead. To allow client-side
                // edits, the flags here would need to change, and the service would need matching
                // insert, update or delete methods.
                this.CreateEntitySet<instock>(EntitySetOperations.None);
                this.CreateEntitySet<MyIN>(EntitySetOperations.None);
                this.CreateEntitySet<MYio>(EntitySetOperations.None);
                this.CreateEntitySet<MyOUT>(EntitySetOperations.None);
                this.CreateEntitySet<outstock>(EntitySetOperations.None);
                this.CreateEntitySet<products>(EntitySetOperations.None);
                this.CreateEntitySet<users>(EntitySetOperations.None);
            }
        }
    }
}
