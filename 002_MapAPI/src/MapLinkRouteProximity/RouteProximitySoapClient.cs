namespace MapAPI.MapLinkRouteProximity {
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    public class RouteProximitySoapClient : System.ServiceModel.ClientBase<RouteProximitySoap>, RouteProximitySoap {

        private System.ServiceModel.ClientBase<RouteProximitySoap>.BeginOperationDelegate onBegingetRouteProximityTotalsDelegate;

        private System.ServiceModel.ClientBase<RouteProximitySoap>.EndOperationDelegate onEndgetRouteProximityTotalsDelegate;

        private System.Threading.SendOrPostCallback ongetRouteProximityTotalsCompletedDelegate;

        private System.ServiceModel.ClientBase<RouteProximitySoap>.BeginOperationDelegate onBeginGetRouteProximityTotalsBatchDelegate;

        private System.ServiceModel.ClientBase<RouteProximitySoap>.EndOperationDelegate onEndGetRouteProximityTotalsBatchDelegate;

        private System.Threading.SendOrPostCallback onGetRouteProximityTotalsBatchCompletedDelegate;

        private System.ServiceModel.ClientBase<RouteProximitySoap>.BeginOperationDelegate onBegingetRouteProximityDelegate;

        private System.ServiceModel.ClientBase<RouteProximitySoap>.EndOperationDelegate onEndgetRouteProximityDelegate;

        private System.Threading.SendOrPostCallback ongetRouteProximityCompletedDelegate;

        private System.ServiceModel.ClientBase<RouteProximitySoap>.BeginOperationDelegate onBegingetRouteProximityListDelegate;

        private System.ServiceModel.ClientBase<RouteProximitySoap>.EndOperationDelegate onEndgetRouteProximityListDelegate;

        private System.Threading.SendOrPostCallback ongetRouteProximityListCompletedDelegate;

        private System.ServiceModel.ClientBase<RouteProximitySoap>.BeginOperationDelegate onBegingetRouteProximitySummaryDelegate;

        private System.ServiceModel.ClientBase<RouteProximitySoap>.EndOperationDelegate onEndgetRouteProximitySummaryDelegate;

        private System.Threading.SendOrPostCallback ongetRouteProximitySummaryCompletedDelegate;

        private System.ServiceModel.ClientBase<RouteProximitySoap>.BeginOperationDelegate onBegingetRouteProximityDescriptionDelegate;

        private System.ServiceModel.ClientBase<RouteProximitySoap>.EndOperationDelegate onEndgetRouteProximityDescriptionDelegate;

        private System.Threading.SendOrPostCallback ongetRouteProximityDescriptionCompletedDelegate;

        private System.ServiceModel.ClientBase<RouteProximitySoap>.BeginOperationDelegate onBegingetRouteProximityWithMapDelegate;

        private System.ServiceModel.ClientBase<RouteProximitySoap>.EndOperationDelegate onEndgetRouteProximityWithMapDelegate;

        private System.Threading.SendOrPostCallback ongetRouteProximityWithMapCompletedDelegate;

        public RouteProximitySoapClient() {
        }
        
        public RouteProximitySoapClient(string endpointConfigurationName) : 
                base(endpointConfigurationName) {
        }
        
        public RouteProximitySoapClient(string endpointConfigurationName, string remoteAddress) : 
                base(endpointConfigurationName, remoteAddress) {
        }
        
        public RouteProximitySoapClient(string endpointConfigurationName, System.ServiceModel.EndpointAddress remoteAddress) : 
                base(endpointConfigurationName, remoteAddress) {
        }
        
        public RouteProximitySoapClient(System.ServiceModel.Channels.Binding binding, System.ServiceModel.EndpointAddress remoteAddress) : 
                base(binding, remoteAddress) {
        }

        public event System.EventHandler<getRouteProximityTotalsCompletedEventArgs> getRouteProximityTotalsCompleted;

        public event System.EventHandler<GetRouteProximityTotalsBatchCompletedEventArgs> GetRouteProximityTotalsBatchCompleted;

        public event System.EventHandler<getRouteProximityCompletedEventArgs> getRouteProximityCompleted;

        public event System.EventHandler<getRouteProximityListCompletedEventArgs> getRouteProximityListCompleted;

        public event System.EventHandler<getRouteProximitySummaryCompletedEventArgs> getRouteProximitySummaryCompleted;

        public event System.EventHandler<getRouteProximityDescriptionCompletedEventArgs> getRouteProximityDescriptionCompleted;

        public event System.EventHandler<getRouteProximityWithMapCompletedEventArgs> getRouteProximityWithMapCompleted;

        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        getRouteProximityTotalsResponse RouteProximitySoap.getRouteProximityTotals(getRouteProximityTotalsRequest request) {
            return base.Channel.getRouteProximityTotals(request);
        }
        
        public MapAPI.MapLinkRouteProximity.RouteTotals getRouteProximityTotals(System.Collections.Generic.List<MapAPI.MapLinkRouteProximity.RouteStop> rs, MapAPI.MapLinkRouteProximity.RouteProximityOptions ro, string token) {
            getRouteProximityTotalsRequest inValue = new getRouteProximityTotalsRequest();
            inValue.Body = new getRouteProximityTotalsRequestBody();
            inValue.Body.rs = rs;
            inValue.Body.ro = ro;
            inValue.Body.token = token;
            getRouteProximityTotalsResponse retVal = ((RouteProximitySoap)(this)).getRouteProximityTotals(inValue);
            return retVal.Body.getRouteProximityTotalsResult;
        }

        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        System.IAsyncResult RouteProximitySoap.BegingetRouteProximityTotals(getRouteProximityTotalsRequest request, System.AsyncCallback callback, object asyncState) {
            return base.Channel.BegingetRouteProximityTotals(request, callback, asyncState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BegingetRouteProximityTotals(System.Collections.Generic.List<MapAPI.MapLinkRouteProximity.RouteStop> rs, MapAPI.MapLinkRouteProximity.RouteProximityOptions ro, string token, System.AsyncCallback callback, object asyncState) {
            getRouteProximityTotalsRequest inValue = new getRouteProximityTotalsRequest();
            inValue.Body = new getRouteProximityTotalsRequestBody();
            inValue.Body.rs = rs;
            inValue.Body.ro = ro;
            inValue.Body.token = token;
            return ((RouteProximitySoap)(this)).BegingetRouteProximityTotals(inValue, callback, asyncState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        getRouteProximityTotalsResponse RouteProximitySoap.EndgetRouteProximityTotals(System.IAsyncResult result) {
            return base.Channel.EndgetRouteProximityTotals(result);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public MapAPI.MapLinkRouteProximity.RouteTotals EndgetRouteProximityTotals(System.IAsyncResult result) {
            getRouteProximityTotalsResponse retVal = ((RouteProximitySoap)(this)).EndgetRouteProximityTotals(result);
            return retVal.Body.getRouteProximityTotalsResult;
        }

        private System.IAsyncResult OnBegingetRouteProximityTotals(object[] inValues, System.AsyncCallback callback, object asyncState) {
            System.Collections.Generic.List<RouteStop> rs = ((System.Collections.Generic.List<RouteStop>)(inValues[0]));
            RouteProximityOptions ro = ((RouteProximityOptions)(inValues[1]));
            string token = ((string)(inValues[2]));
            return this.BegingetRouteProximityTotals(rs, ro, token, callback, asyncState);
        }
        
        private object[] OnEndgetRouteProximityTotals(System.IAsyncResult result) {
            MapAPI.MapLinkRouteProximity.RouteTotals retVal = this.EndgetRouteProximityTotals(result);
            return new object[] {
                    retVal};
        }
        
        private void OngetRouteProximityTotalsCompleted(object state) {
            if ((this.getRouteProximityTotalsCompleted != null)) {
                System.ServiceModel.ClientBase<RouteProximitySoap>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<RouteProximitySoap>.InvokeAsyncCompletedEventArgs)(state));
                this.getRouteProximityTotalsCompleted(this, new getRouteProximityTotalsCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        public void getRouteProximityTotalsAsync(System.Collections.Generic.List<MapAPI.MapLinkRouteProximity.RouteStop> rs, MapAPI.MapLinkRouteProximity.RouteProximityOptions ro, string token) {
            this.getRouteProximityTotalsAsync(rs, ro, token, null);
        }
        
        public void getRouteProximityTotalsAsync(System.Collections.Generic.List<MapAPI.MapLinkRouteProximity.RouteStop> rs, MapAPI.MapLinkRouteProximity.RouteProximityOptions ro, string token, object userState) {
            if ((this.onBegingetRouteProximityTotalsDelegate == null)) {
                this.onBegingetRouteProximityTotalsDelegate = new System.ServiceModel.ClientBase<RouteProximitySoap>.BeginOperationDelegate(this.OnBegingetRouteProximityTotals);
            }
            if ((this.onEndgetRouteProximityTotalsDelegate == null)) {
                this.onEndgetRouteProximityTotalsDelegate = new System.ServiceModel.ClientBase<RouteProximitySoap>.EndOperationDelegate(this.OnEndgetRouteProximityTotals);
            }
            if ((this.ongetRouteProximityTotalsCompletedDelegate == null)) {
                this.ongetRouteProximityTotalsCompletedDelegate = new System.Threading.SendOrPostCallback(this.OngetRouteProximityTotalsCompleted);
            }
            base.InvokeAsync(this.onBegingetRouteProximityTotalsDelegate, new object[] {
                        rs,
                        ro,
                        token}, this.onEndgetRouteProximityTotalsDelegate, this.ongetRouteProximityTotalsCompletedDelegate, userState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        GetRouteProximityTotalsBatchResponse RouteProximitySoap.GetRouteProximityTotalsBatch(GetRouteProximityTotalsBatchRequest request) {
            return base.Channel.GetRouteProximityTotalsBatch(request);
        }
        
        public System.Collections.Generic.List<MapAPI.MapLinkRouteProximity.RouteTotals> GetRouteProximityTotalsBatch(System.Collections.Generic.List<MapAPI.MapLinkRouteProximity.RouteArray> ra, MapAPI.MapLinkRouteProximity.RouteProximityOptions ro, string token) {
            GetRouteProximityTotalsBatchRequest inValue = new GetRouteProximityTotalsBatchRequest();
            inValue.Body = new GetRouteProximityTotalsBatchRequestBody();
            inValue.Body.ra = ra;
            inValue.Body.ro = ro;
            inValue.Body.token = token;
            GetRouteProximityTotalsBatchResponse retVal = ((RouteProximitySoap)(this)).GetRouteProximityTotalsBatch(inValue);
            return retVal.Body.GetRouteProximityTotalsBatchResult;
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        System.IAsyncResult RouteProximitySoap.BeginGetRouteProximityTotalsBatch(GetRouteProximityTotalsBatchRequest request, System.AsyncCallback callback, object asyncState) {
            return base.Channel.BeginGetRouteProximityTotalsBatch(request, callback, asyncState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginGetRouteProximityTotalsBatch(System.Collections.Generic.List<MapAPI.MapLinkRouteProximity.RouteArray> ra, MapAPI.MapLinkRouteProximity.RouteProximityOptions ro, string token, System.AsyncCallback callback, object asyncState) {
            GetRouteProximityTotalsBatchRequest inValue = new GetRouteProximityTotalsBatchRequest();
            inValue.Body = new GetRouteProximityTotalsBatchRequestBody();
            inValue.Body.ra = ra;
            inValue.Body.ro = ro;
            inValue.Body.token = token;
            return ((RouteProximitySoap)(this)).BeginGetRouteProximityTotalsBatch(inValue, callback, asyncState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        GetRouteProximityTotalsBatchResponse RouteProximitySoap.EndGetRouteProximityTotalsBatch(System.IAsyncResult result) {
            return base.Channel.EndGetRouteProximityTotalsBatch(result);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.Collections.Generic.List<MapAPI.MapLinkRouteProximity.RouteTotals> EndGetRouteProximityTotalsBatch(System.IAsyncResult result) {
            GetRouteProximityTotalsBatchResponse retVal = ((RouteProximitySoap)(this)).EndGetRouteProximityTotalsBatch(result);
            return retVal.Body.GetRouteProximityTotalsBatchResult;
        }
        
        private System.IAsyncResult OnBeginGetRouteProximityTotalsBatch(object[] inValues, System.AsyncCallback callback, object asyncState) {
            System.Collections.Generic.List<RouteArray> ra = ((System.Collections.Generic.List<RouteArray>)(inValues[0]));
            RouteProximityOptions ro = ((RouteProximityOptions)(inValues[1]));
            string token = ((string)(inValues[2]));
            return this.BeginGetRouteProximityTotalsBatch(ra, ro, token, callback, asyncState);
        }
        
        private object[] OnEndGetRouteProximityTotalsBatch(System.IAsyncResult result) {
            System.Collections.Generic.List<RouteTotals> retVal = this.EndGetRouteProximityTotalsBatch(result);
            return new object[] {
                    retVal};
        }
        
        private void OnGetRouteProximityTotalsBatchCompleted(object state) {
            if ((this.GetRouteProximityTotalsBatchCompleted != null)) {
                System.ServiceModel.ClientBase<RouteProximitySoap>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<RouteProximitySoap>.InvokeAsyncCompletedEventArgs)(state));
                this.GetRouteProximityTotalsBatchCompleted(this, new GetRouteProximityTotalsBatchCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        public void GetRouteProximityTotalsBatchAsync(System.Collections.Generic.List<MapAPI.MapLinkRouteProximity.RouteArray> ra, MapAPI.MapLinkRouteProximity.RouteProximityOptions ro, string token) {
            this.GetRouteProximityTotalsBatchAsync(ra, ro, token, null);
        }
        
        public void GetRouteProximityTotalsBatchAsync(System.Collections.Generic.List<MapAPI.MapLinkRouteProximity.RouteArray> ra, MapAPI.MapLinkRouteProximity.RouteProximityOptions ro, string token, object userState) {
            if ((this.onBeginGetRouteProximityTotalsBatchDelegate == null)) {
                this.onBeginGetRouteProximityTotalsBatchDelegate = new System.ServiceModel.ClientBase<RouteProximitySoap>.BeginOperationDelegate(this.OnBeginGetRouteProximityTotalsBatch);
            }
            if ((this.onEndGetRouteProximityTotalsBatchDelegate == null)) {
                this.onEndGetRouteProximityTotalsBatchDelegate = new System.ServiceModel.ClientBase<RouteProximitySoap>.EndOperationDelegate(this.OnEndGetRouteProximityTotalsBatch);
            }
            if ((this.onGetRouteProximityTotalsBatchCompletedDelegate == null)) {
                this.onGetRouteProximityTotalsBatchCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnGetRouteProximityTotalsBatchCompleted);
            }
            base.InvokeAsync(this.onBeginGetRouteProximityTotalsBatchDelegate, new object[] {
                        ra,
                        ro,
                        token}, this.onEndGetRouteProximityTotalsBatchDelegate, this.onGetRouteProximityTotalsBatchCompletedDelegate, userState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        getRouteProximityResponse RouteProximitySoap.getRouteProximity(getRouteProximityRequest request) {
            return base.Channel.getRouteProximity(request);
        }
        
        public MapAPI.MapLinkRouteProximity.RouteProximityInfo getRouteProximity(System.Collections.Generic.List<MapAPI.MapLinkRouteProximity.RouteStop> rs, MapAPI.MapLinkRouteProximity.RouteProximityOptions ro, string token) {
            getRouteProximityRequest inValue = new getRouteProximityRequest();
            inValue.Body = new getRouteProximityRequestBody();
            inValue.Body.rs = rs;
            inValue.Body.ro = ro;
            inValue.Body.token = token;
            getRouteProximityResponse retVal = ((RouteProximitySoap)(this)).getRouteProximity(inValue);
            return retVal.Body.getRouteProximityResult;
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        System.IAsyncResult RouteProximitySoap.BegingetRouteProximity(getRouteProximityRequest request, System.AsyncCallback callback, object asyncState) {
            return base.Channel.BegingetRouteProximity(request, callback, asyncState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BegingetRouteProximity(System.Collections.Generic.List<MapAPI.MapLinkRouteProximity.RouteStop> rs, MapAPI.MapLinkRouteProximity.RouteProximityOptions ro, string token, System.AsyncCallback callback, object asyncState) {
            getRouteProximityRequest inValue = new getRouteProximityRequest();
            inValue.Body = new getRouteProximityRequestBody();
            inValue.Body.rs = rs;
            inValue.Body.ro = ro;
            inValue.Body.token = token;
            return ((RouteProximitySoap)(this)).BegingetRouteProximity(inValue, callback, asyncState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        getRouteProximityResponse RouteProximitySoap.EndgetRouteProximity(System.IAsyncResult result) {
            return base.Channel.EndgetRouteProximity(result);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public MapAPI.MapLinkRouteProximity.RouteProximityInfo EndgetRouteProximity(System.IAsyncResult result) {
            getRouteProximityResponse retVal = ((RouteProximitySoap)(this)).EndgetRouteProximity(result);
            return retVal.Body.getRouteProximityResult;
        }
        
        private System.IAsyncResult OnBegingetRouteProximity(object[] inValues, System.AsyncCallback callback, object asyncState) {
            System.Collections.Generic.List<RouteStop> rs = ((System.Collections.Generic.List<RouteStop>)(inValues[0]));
            RouteProximityOptions ro = ((RouteProximityOptions)(inValues[1]));
            string token = ((string)(inValues[2]));
            return this.BegingetRouteProximity(rs, ro, token, callback, asyncState);
        }
        
        private object[] OnEndgetRouteProximity(System.IAsyncResult result) {
            MapAPI.MapLinkRouteProximity.RouteProximityInfo retVal = this.EndgetRouteProximity(result);
            return new object[] {
                    retVal};
        }
        
        private void OngetRouteProximityCompleted(object state) {
            if ((this.getRouteProximityCompleted != null)) {
                System.ServiceModel.ClientBase<RouteProximitySoap>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<RouteProximitySoap>.InvokeAsyncCompletedEventArgs)(state));
                this.getRouteProximityCompleted(this, new getRouteProximityCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        public void getRouteProximityAsync(System.Collections.Generic.List<MapAPI.MapLinkRouteProximity.RouteStop> rs, MapAPI.MapLinkRouteProximity.RouteProximityOptions ro, string token) {
            this.getRouteProximityAsync(rs, ro, token, null);
        }
        
        public void getRouteProximityAsync(System.Collections.Generic.List<MapAPI.MapLinkRouteProximity.RouteStop> rs, MapAPI.MapLinkRouteProximity.RouteProximityOptions ro, string token, object userState) {
            if ((this.onBegingetRouteProximityDelegate == null)) {
                this.onBegingetRouteProximityDelegate = new System.ServiceModel.ClientBase<RouteProximitySoap>.BeginOperationDelegate(this.OnBegingetRouteProximity);
            }
            if ((this.onEndgetRouteProximityDelegate == null)) {
                this.onEndgetRouteProximityDelegate = new System.ServiceModel.ClientBase<RouteProximitySoap>.EndOperationDelegate(this.OnEndgetRouteProximity);
            }
            if ((this.ongetRouteProximityCompletedDelegate == null)) {
                this.ongetRouteProximityCompletedDelegate = new System.Threading.SendOrPostCallback(this.OngetRouteProximityCompleted);
            }
            base.InvokeAsync(this.onBegingetRouteProximityDelegate, new object[] {
                        rs,
                        ro,
                        token}, this.onEndgetRouteProximityDelegate, this.ongetRouteProximityCompletedDelegate, userState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        getRouteProximityListResponse RouteProximitySoap.getRouteProximityList(getRouteProximityListRequest request) {
            return base.Channel.getRouteProximityList(request);
        }
        
        public System.Collections.Generic.List<MapAPI.MapLinkRouteProximity.ProximityList> getRouteProximityList(System.Collections.Generic.List<MapAPI.MapLinkRouteProximity.RouteStop> rs, MapAPI.MapLinkRouteProximity.RouteProximityOptions ro, string token) {
            getRouteProximityListRequest inValue = new getRouteProximityListRequest();
            inValue.Body = new getRouteProximityListRequestBody();
            inValue.Body.rs = rs;
            inValue.Body.ro = ro;
            inValue.Body.token = token;
            getRouteProximityListResponse retVal = ((RouteProximitySoap)(this)).getRouteProximityList(inValue);
            return retVal.Body.getRouteProximityListResult;
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        System.IAsyncResult RouteProximitySoap.BegingetRouteProximityList(getRouteProximityListRequest request, System.AsyncCallback callback, object asyncState) {
            return base.Channel.BegingetRouteProximityList(request, callback, asyncState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BegingetRouteProximityList(System.Collections.Generic.List<MapAPI.MapLinkRouteProximity.RouteStop> rs, MapAPI.MapLinkRouteProximity.RouteProximityOptions ro, string token, System.AsyncCallback callback, object asyncState) {
            getRouteProximityListRequest inValue = new getRouteProximityListRequest();
            inValue.Body = new getRouteProximityListRequestBody();
            inValue.Body.rs = rs;
            inValue.Body.ro = ro;
            inValue.Body.token = token;
            return ((RouteProximitySoap)(this)).BegingetRouteProximityList(inValue, callback, asyncState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        getRouteProximityListResponse RouteProximitySoap.EndgetRouteProximityList(System.IAsyncResult result) {
            return base.Channel.EndgetRouteProximityList(result);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.Collections.Generic.List<MapAPI.MapLinkRouteProximity.ProximityList> EndgetRouteProximityList(System.IAsyncResult result) {
            getRouteProximityListResponse retVal = ((RouteProximitySoap)(this)).EndgetRouteProximityList(result);
            return retVal.Body.getRouteProximityListResult;
        }
        
        private System.IAsyncResult OnBegingetRouteProximityList(object[] inValues, System.AsyncCallback callback, object asyncState) {
            System.Collections.Generic.List<RouteStop> rs = ((System.Collections.Generic.List<RouteStop>)(inValues[0]));
            RouteProximityOptions ro = ((RouteProximityOptions)(inValues[1]));
            string token = ((string)(inValues[2]));
            return this.BegingetRouteProximityList(rs, ro, token, callback, asyncState);
        }
        
        private object[] OnEndgetRouteProximityList(System.IAsyncResult result) {
            System.Collections.Generic.List<ProximityList> retVal = this.EndgetRouteProximityList(result);
            return new object[] {
                    retVal};
        }
        
        private void OngetRouteProximityListCompleted(object state) {
            if ((this.getRouteProximityListCompleted != null)) {
                System.ServiceModel.ClientBase<RouteProximitySoap>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<RouteProximitySoap>.InvokeAsyncCompletedEventArgs)(state));
                this.getRouteProximityListCompleted(this, new getRouteProximityListCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        public void getRouteProximityListAsync(System.Collections.Generic.List<MapAPI.MapLinkRouteProximity.RouteStop> rs, MapAPI.MapLinkRouteProximity.RouteProximityOptions ro, string token) {
            this.getRouteProximityListAsync(rs, ro, token, null);
        }
        
        public void getRouteProximityListAsync(System.Collections.Generic.List<MapAPI.MapLinkRouteProximity.RouteStop> rs, MapAPI.MapLinkRouteProximity.RouteProximityOptions ro, string token, object userState) {
            if ((this.onBegingetRouteProximityListDelegate == null)) {
                this.onBegingetRouteProximityListDelegate = new System.ServiceModel.ClientBase<RouteProximitySoap>.BeginOperationDelegate(this.OnBegingetRouteProximityList);
            }
            if ((this.onEndgetRouteProximityListDelegate == null)) {
                this.onEndgetRouteProximityListDelegate = new System.ServiceModel.ClientBase<RouteProximitySoap>.EndOperationDelegate(this.OnEndgetRouteProximityList);
            }
            if ((this.ongetRouteProximityListCompletedDelegate == null)) {
                this.ongetRouteProximityListCompletedDelegate = new System.Threading.SendOrPostCallback(this.OngetRouteProximityListCompleted);
            }
            base.InvokeAsync(this.onBegingetRouteProximityListDelegate, new object[] {
                        rs,
                        ro,
                        token}, this.onEndgetRouteProximityListDelegate, this.ongetRouteProximityListCompletedDelegate, userState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        getRouteProximitySummaryResponse RouteProximitySoap.getRouteProximitySummary(getRouteProximitySummaryRequest request) {
            return base.Channel.getRouteProximitySummary(request);
        }
        
        public System.Collections.Generic.List<MapAPI.MapLinkRouteProximity.RouteSummary> getRouteProximitySummary(System.Collections.Generic.List<MapAPI.MapLinkRouteProximity.RouteStop> rs, MapAPI.MapLinkRouteProximity.RouteProximityOptions ro, string token) {
            getRouteProximitySummaryRequest inValue = new getRouteProximitySummaryRequest();
            inValue.Body = new getRouteProximitySummaryRequestBody();
            inValue.Body.rs = rs;
            inValue.Body.ro = ro;
            inValue.Body.token = token;
            getRouteProximitySummaryResponse retVal = ((RouteProximitySoap)(this)).getRouteProximitySummary(inValue);
            return retVal.Body.getRouteProximitySummaryResult;
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        System.IAsyncResult RouteProximitySoap.BegingetRouteProximitySummary(getRouteProximitySummaryRequest request, System.AsyncCallback callback, object asyncState) {
            return base.Channel.BegingetRouteProximitySummary(request, callback, asyncState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BegingetRouteProximitySummary(System.Collections.Generic.List<MapAPI.MapLinkRouteProximity.RouteStop> rs, MapAPI.MapLinkRouteProximity.RouteProximityOptions ro, string token, System.AsyncCallback callback, object asyncState) {
            getRouteProximitySummaryRequest inValue = new getRouteProximitySummaryRequest();
            inValue.Body = new getRouteProximitySummaryRequestBody();
            inValue.Body.rs = rs;
            inValue.Body.ro = ro;
            inValue.Body.token = token;
            return ((RouteProximitySoap)(this)).BegingetRouteProximitySummary(inValue, callback, asyncState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        getRouteProximitySummaryResponse RouteProximitySoap.EndgetRouteProximitySummary(System.IAsyncResult result) {
            return base.Channel.EndgetRouteProximitySummary(result);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.Collections.Generic.List<MapAPI.MapLinkRouteProximity.RouteSummary> EndgetRouteProximitySummary(System.IAsyncResult result) {
            getRouteProximitySummaryResponse retVal = ((RouteProximitySoap)(this)).EndgetRouteProximitySummary(result);
            return retVal.Body.getRouteProximitySummaryResult;
        }
        
        private System.IAsyncResult OnBegingetRouteProximitySummary(object[] inValues, System.AsyncCallback callback, object asyncState) {
            System.Collections.Generic.List<RouteStop> rs = ((System.Collections.Generic.List<RouteStop>)(inValues[0]));
            RouteProximityOptions ro = ((RouteProximityOptions)(inValues[1]));
            string token = ((string)(inValues[2]));
            return this.BegingetRouteProximitySummary(rs, ro, token, callback, asyncState);
        }
        
        private object[] OnEndgetRouteProximitySummary(System.IAsyncResult result) {
            System.Collections.Generic.List<RouteSummary> retVal = this.EndgetRouteProximitySummary(result);
            return new object[] {
                    retVal};
        }
        
        private void OngetRouteProximitySummaryCompleted(object state) {
            if ((this.getRouteProximitySummaryCompleted != null)) {
                System.ServiceModel.ClientBase<RouteProximitySoap>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<RouteProximitySoap>.InvokeAsyncCompletedEventArgs)(state));
                this.getRouteProximitySummaryCompleted(this, new getRouteProximitySummaryCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        public void getRouteProximitySummaryAsync(System.Collections.Generic.List<MapAPI.MapLinkRouteProximity.RouteStop> rs, MapAPI.MapLinkRouteProximity.RouteProximityOptions ro, string token) {
            this.getRouteProximitySummaryAsync(rs, ro, token, null);
        }
        
        public void getRouteProximitySummaryAsync(System.Collections.Generic.List<MapAPI.MapLinkRouteProximity.RouteStop> rs, MapAPI.MapLinkRouteProximity.RouteProximityOptions ro, string token, object userState) {
            if ((this.onBegingetRouteProximitySummaryDelegate == null)) {
                this.onBegingetRouteProximitySummaryDelegate = new System.ServiceModel.ClientBase<RouteProximitySoap>.BeginOperationDelegate(this.OnBegingetRouteProximitySummary);
            }
            if ((this.onEndgetRouteProximitySummaryDelegate == null)) {
                this.onEndgetRouteProximitySummaryDelegate = new System.ServiceModel.ClientBase<RouteProximitySoap>.EndOperationDelegate(this.OnEndgetRouteProximitySummary);
            }
            if ((this.ongetRouteProximitySummaryCompletedDelegate == null)) {
                this.ongetRouteProximitySummaryCompletedDelegate = new System.Threading.SendOrPostCallback(this.OngetRouteProximitySummaryCompleted);
            }
            base.InvokeAsync(this.onBegingetRouteProximitySummaryDelegate, new object[] {
                        rs,
                        ro,
                        token}, this.onEndgetRouteProximitySummaryDelegate, this.ongetRouteProximitySummaryCompletedDelegate, userState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        getRouteProximityDescriptionResponse RouteProximitySoap.getRouteProximityDescription(getRouteProximityDescriptionRequest request) {
            return base.Channel.getRouteProximityDescription(request);
        }
        
        public System.Collections.Generic.List<MapAPI.MapLinkRouteProximity.SegmentDescription> getRouteProximityDescription(System.Collections.Generic.List<MapAPI.MapLinkRouteProximity.RouteStop> rs, MapAPI.MapLinkRouteProximity.RouteProximityOptions ro, string token) {
            getRouteProximityDescriptionRequest inValue = new getRouteProximityDescriptionRequest();
            inValue.Body = new getRouteProximityDescriptionRequestBody();
            inValue.Body.rs = rs;
            inValue.Body.ro = ro;
            inValue.Body.token = token;
            getRouteProximityDescriptionResponse retVal = ((RouteProximitySoap)(this)).getRouteProximityDescription(inValue);
            return retVal.Body.getRouteProximityDescriptionResult;
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        System.IAsyncResult RouteProximitySoap.BegingetRouteProximityDescription(getRouteProximityDescriptionRequest request, System.AsyncCallback callback, object asyncState) {
            return base.Channel.BegingetRouteProximityDescription(request, callback, asyncState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BegingetRouteProximityDescription(System.Collections.Generic.List<MapAPI.MapLinkRouteProximity.RouteStop> rs, MapAPI.MapLinkRouteProximity.RouteProximityOptions ro, string token, System.AsyncCallback callback, object asyncState) {
            getRouteProximityDescriptionRequest inValue = new getRouteProximityDescriptionRequest();
            inValue.Body = new getRouteProximityDescriptionRequestBody();
            inValue.Body.rs = rs;
            inValue.Body.ro = ro;
            inValue.Body.token = token;
            return ((RouteProximitySoap)(this)).BegingetRouteProximityDescription(inValue, callback, asyncState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        getRouteProximityDescriptionResponse RouteProximitySoap.EndgetRouteProximityDescription(System.IAsyncResult result) {
            return base.Channel.EndgetRouteProximityDescription(result);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.Collections.Generic.List<MapAPI.MapLinkRouteProximity.SegmentDescription> EndgetRouteProximityDescription(System.IAsyncResult result) {
            getRouteProximityDescriptionResponse retVal = ((RouteProximitySoap)(this)).EndgetRouteProximityDescription(result);
            return retVal.Body.getRouteProximityDescriptionResult;
        }
        
        private System.IAsyncResult OnBegingetRouteProximityDescription(object[] inValues, System.AsyncCallback callback, object asyncState) {
            System.Collections.Generic.List<RouteStop> rs = ((System.Collections.Generic.List<RouteStop>)(inValues[0]));
            RouteProximityOptions ro = ((RouteProximityOptions)(inValues[1]));
            string token = ((string)(inValues[2]));
            return this.BegingetRouteProximityDescription(rs, ro, token, callback, asyncState);
        }
        
        private object[] OnEndgetRouteProximityDescription(System.IAsyncResult result) {
            System.Collections.Generic.List<SegmentDescription> retVal = this.EndgetRouteProximityDescription(result);
            return new object[] {
                    retVal};
        }
        
        private void OngetRouteProximityDescriptionCompleted(object state) {
            if ((this.getRouteProximityDescriptionCompleted != null)) {
                System.ServiceModel.ClientBase<RouteProximitySoap>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<RouteProximitySoap>.InvokeAsyncCompletedEventArgs)(state));
                this.getRouteProximityDescriptionCompleted(this, new getRouteProximityDescriptionCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        public void getRouteProximityDescriptionAsync(System.Collections.Generic.List<MapAPI.MapLinkRouteProximity.RouteStop> rs, MapAPI.MapLinkRouteProximity.RouteProximityOptions ro, string token) {
            this.getRouteProximityDescriptionAsync(rs, ro, token, null);
        }
        
        public void getRouteProximityDescriptionAsync(System.Collections.Generic.List<MapAPI.MapLinkRouteProximity.RouteStop> rs, MapAPI.MapLinkRouteProximity.RouteProximityOptions ro, string token, object userState) {
            if ((this.onBegingetRouteProximityDescriptionDelegate == null)) {
                this.onBegingetRouteProximityDescriptionDelegate = new System.ServiceModel.ClientBase<RouteProximitySoap>.BeginOperationDelegate(this.OnBegingetRouteProximityDescription);
            }
            if ((this.onEndgetRouteProximityDescriptionDelegate == null)) {
                this.onEndgetRouteProximityDescriptionDelegate = new System.ServiceModel.ClientBase<RouteProximitySoap>.EndOperationDelegate(this.OnEndgetRouteProximityDescription);
            }
            if ((this.ongetRouteProximityDescriptionCompletedDelegate == null)) {
                this.ongetRouteProximityDescriptionCompletedDelegate = new System.Threading.SendOrPostCallback(this.OngetRouteProximityDescriptionCompleted);
            }
            base.InvokeAsync(this.onBegingetRouteProximityDescriptionDelegate, new object[] {
                        rs,
                        ro,
                        token}, this.onEndgetRouteProximityDescriptionDelegate, this.ongetRouteProximityDescriptionCompletedDelegate, userState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        getRouteProximityWithMapResponse RouteProximitySoap.getRouteProximityWithMap(getRouteProximityWithMapRequest request) {
            return base.Channel.getRouteProximityWithMap(request);
        }
        
        public MapAPI.MapLinkRouteProximity.RouteProximityInfo getRouteProximityWithMap(System.Collections.Generic.List<MapAPI.MapLinkRouteProximity.RouteStop> rs, MapAPI.MapLinkRouteProximity.RouteProximityOptions ro, MapAPI.MapLinkRouteProximity.MapOptions mo, string token) {
            getRouteProximityWithMapRequest inValue = new getRouteProximityWithMapRequest();
            inValue.Body = new getRouteProximityWithMapRequestBody();
            inValue.Body.rs = rs;
            inValue.Body.ro = ro;
            inValue.Body.mo = mo;
            inValue.Body.token = token;
            getRouteProximityWithMapResponse retVal = ((RouteProximitySoap)(this)).getRouteProximityWithMap(inValue);
            return retVal.Body.getRouteProximityWithMapResult;
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        System.IAsyncResult RouteProximitySoap.BegingetRouteProximityWithMap(getRouteProximityWithMapRequest request, System.AsyncCallback callback, object asyncState) {
            return base.Channel.BegingetRouteProximityWithMap(request, callback, asyncState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BegingetRouteProximityWithMap(System.Collections.Generic.List<MapAPI.MapLinkRouteProximity.RouteStop> rs, MapAPI.MapLinkRouteProximity.RouteProximityOptions ro, MapAPI.MapLinkRouteProximity.MapOptions mo, string token, System.AsyncCallback callback, object asyncState) {
            getRouteProximityWithMapRequest inValue = new getRouteProximityWithMapRequest();
            inValue.Body = new getRouteProximityWithMapRequestBody();
            inValue.Body.rs = rs;
            inValue.Body.ro = ro;
            inValue.Body.mo = mo;
            inValue.Body.token = token;
            return ((RouteProximitySoap)(this)).BegingetRouteProximityWithMap(inValue, callback, asyncState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        getRouteProximityWithMapResponse RouteProximitySoap.EndgetRouteProximityWithMap(System.IAsyncResult result) {
            return base.Channel.EndgetRouteProximityWithMap(result);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public MapAPI.MapLinkRouteProximity.RouteProximityInfo EndgetRouteProximityWithMap(System.IAsyncResult result) {
            getRouteProximityWithMapResponse retVal = ((RouteProximitySoap)(this)).EndgetRouteProximityWithMap(result);
            return retVal.Body.getRouteProximityWithMapResult;
        }
        
        private System.IAsyncResult OnBegingetRouteProximityWithMap(object[] inValues, System.AsyncCallback callback, object asyncState) {
            System.Collections.Generic.List<RouteStop> rs = ((System.Collections.Generic.List<RouteStop>)(inValues[0]));
            RouteProximityOptions ro = ((RouteProximityOptions)(inValues[1]));
            MapOptions mo = ((MapOptions)(inValues[2]));
            string token = ((string)(inValues[3]));
            return this.BegingetRouteProximityWithMap(rs, ro, mo, token, callback, asyncState);
        }
        
        private object[] OnEndgetRouteProximityWithMap(System.IAsyncResult result) {
            MapAPI.MapLinkRouteProximity.RouteProximityInfo retVal = this.EndgetRouteProximityWithMap(result);
            return new object[] {
                    retVal};
        }
        
        private void OngetRouteProximityWithMapCompleted(object state) {
            if ((this.getRouteProximityWithMapCompleted != null)) {
                System.ServiceModel.ClientBase<RouteProximitySoap>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<RouteProximitySoap>.InvokeAsyncCompletedEventArgs)(state));
                this.getRouteProximityWithMapCompleted(this, new getRouteProximityWithMapCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        public void getRouteProximityWithMapAsync(System.Collections.Generic.List<MapAPI.MapLinkRouteProximity.RouteStop> rs, MapAPI.MapLinkRouteProximity.RouteProximityOptions ro, MapAPI.MapLinkRouteProximity.MapOptions mo, string token) {
            this.getRouteProximityWithMapAsync(rs, ro, mo, token, null);
        }
        
        public void getRouteProximityWithMapAsync(System.Collections.Generic.List<MapAPI.MapLinkRouteProximity.RouteStop> rs, MapAPI.MapLinkRouteProximity.RouteProximityOptions ro, MapAPI.MapLinkRouteProximity.MapOptions mo, string token, object userState) {
            if ((this.onBegingetRouteProximityWithMapDelegate == null)) {
                this.onBegingetRouteProximityWithMapDelegate = new System.ServiceModel.ClientBase<RouteProximitySoap>.BeginOperationDelegate(this.OnBegingetRouteProximityWithMap);
            }
            if ((this.onEndgetRouteProximityWithMapDelegate == null)) {
                this.onEndgetRouteProximityWithMapDelegate = new System.ServiceModel.ClientBase<RouteProximitySoap>.EndOperationDelegate(this.OnEndgetRouteProximityWithMap);
            }
            if ((this.ongetRouteProximityWithMapCompletedDelegate == null)) {
                this.ongetRouteProximityWithMapCompletedDelegate = new System.Threading.SendOrPostCallback(this.OngetRouteProximityWithMapCompleted);
            }
            base.InvokeAsync(this.onBegingetRouteProximityWithMapDelegate, new object[] {
                        rs,
                        ro,
                        mo,
                        token}, this.onEndgetRouteProximityWithMapDelegate, this.ongetRouteProximityWithMapCompletedDelegate, userState);
        }
    }
}
