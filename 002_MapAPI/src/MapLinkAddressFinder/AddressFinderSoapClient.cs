namespace MapAPI.MapLinkAddressFinder {
    using System;
    
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    public class AddressFinderSoapClient : System.ServiceModel.ClientBase<AddressFinderSoap>, AddressFinderSoap {
        
        private System.ServiceModel.ClientBase<AddressFinderSoap>.BeginOperationDelegate onBeginfindPOIDelegate;
        
        private System.ServiceModel.ClientBase<AddressFinderSoap>.EndOperationDelegate onEndfindPOIDelegate;
        
        private System.Threading.SendOrPostCallback onfindPOICompletedDelegate;
        
        private System.ServiceModel.ClientBase<AddressFinderSoap>.BeginOperationDelegate onBeginfindAddressDelegate;
        
        private System.ServiceModel.ClientBase<AddressFinderSoap>.EndOperationDelegate onEndfindAddressDelegate;
        
        private System.Threading.SendOrPostCallback onfindAddressCompletedDelegate;
        
        private System.ServiceModel.ClientBase<AddressFinderSoap>.BeginOperationDelegate onBeginfindRoadDelegate;
        
        private System.ServiceModel.ClientBase<AddressFinderSoap>.EndOperationDelegate onEndfindRoadDelegate;
        
        private System.Threading.SendOrPostCallback onfindRoadCompletedDelegate;
        
        private System.ServiceModel.ClientBase<AddressFinderSoap>.BeginOperationDelegate onBeginfindDistrictDelegate;
        
        private System.ServiceModel.ClientBase<AddressFinderSoap>.EndOperationDelegate onEndfindDistrictDelegate;
        
        private System.Threading.SendOrPostCallback onfindDistrictCompletedDelegate;
        
        private System.ServiceModel.ClientBase<AddressFinderSoap>.BeginOperationDelegate onBegingetAddressDelegate;
        
        private System.ServiceModel.ClientBase<AddressFinderSoap>.EndOperationDelegate onEndgetAddressDelegate;
        
        private System.Threading.SendOrPostCallback ongetAddressCompletedDelegate;
        
        private System.ServiceModel.ClientBase<AddressFinderSoap>.BeginOperationDelegate onBegingetXYDelegate;
        
        private System.ServiceModel.ClientBase<AddressFinderSoap>.EndOperationDelegate onEndgetXYDelegate;
        
        private System.Threading.SendOrPostCallback ongetXYCompletedDelegate;
        
        private System.ServiceModel.ClientBase<AddressFinderSoap>.BeginOperationDelegate onBegingetRoadXYDelegate;
        
        private System.ServiceModel.ClientBase<AddressFinderSoap>.EndOperationDelegate onEndgetRoadXYDelegate;
        
        private System.Threading.SendOrPostCallback ongetRoadXYCompletedDelegate;
        
        private System.ServiceModel.ClientBase<AddressFinderSoap>.BeginOperationDelegate onBegingetXYRadiusWithMapDelegate;
        
        private System.ServiceModel.ClientBase<AddressFinderSoap>.EndOperationDelegate onEndgetXYRadiusWithMapDelegate;
        
        private System.Threading.SendOrPostCallback ongetXYRadiusWithMapCompletedDelegate;
        
        private System.ServiceModel.ClientBase<AddressFinderSoap>.BeginOperationDelegate onBeginfindCityDelegate;
        
        private System.ServiceModel.ClientBase<AddressFinderSoap>.EndOperationDelegate onEndfindCityDelegate;
        
        private System.Threading.SendOrPostCallback onfindCityCompletedDelegate;
        
        public AddressFinderSoapClient() {
        }
        
        public AddressFinderSoapClient(string endpointConfigurationName) : 
                base(endpointConfigurationName) {
        }
        
        public AddressFinderSoapClient(string endpointConfigurationName, string remoteAddress) : 
                base(endpointConfigurationName, remoteAddress) {
        }
        
        public AddressFinderSoapClient(string endpointConfigurationName, System.ServiceModel.EndpointAddress remoteAddress) : 
                base(endpointConfigurationName, remoteAddress) {
        }
        
        public AddressFinderSoapClient(System.ServiceModel.Channels.Binding binding, System.ServiceModel.EndpointAddress remoteAddress) : 
                base(binding, remoteAddress) {
        }
        
        public event System.EventHandler<findPOICompletedEventArgs> findPOICompleted;
        
        public event System.EventHandler<findAddressCompletedEventArgs> findAddressCompleted;
        
        public event System.EventHandler<findRoadCompletedEventArgs> findRoadCompleted;
        
        public event System.EventHandler<findDistrictCompletedEventArgs> findDistrictCompleted;
        
        public event System.EventHandler<getAddressCompletedEventArgs> getAddressCompleted;
        
        public event System.EventHandler<getXYCompletedEventArgs> getXYCompleted;
        
        public event System.EventHandler<getRoadXYCompletedEventArgs> getRoadXYCompleted;
        
        public event System.EventHandler<getXYRadiusWithMapCompletedEventArgs> getXYRadiusWithMapCompleted;
        
        public event System.EventHandler<findCityCompletedEventArgs> findCityCompleted;
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        findPOIResponse AddressFinderSoap.findPOI(findPOIRequest request) {
            return base.Channel.findPOI(request);
        }
        
        public MapAPI.MapLinkAddressFinder.POIInfo findPOI(string name, MapAPI.MapLinkAddressFinder.City city, MapAPI.MapLinkAddressFinder.ResultRange resultRange, string token) {
            findPOIRequest inValue = new findPOIRequest();
            inValue.Body = new findPOIRequestBody();
            inValue.Body.name = name;
            inValue.Body.city = city;
            inValue.Body.resultRange = resultRange;
            inValue.Body.token = token;
            findPOIResponse retVal = ((AddressFinderSoap)(this)).findPOI(inValue);
            return retVal.Body.findPOIResult;
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        System.IAsyncResult AddressFinderSoap.BeginfindPOI(findPOIRequest request, System.AsyncCallback callback, object asyncState) {
            return base.Channel.BeginfindPOI(request, callback, asyncState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginfindPOI(string name, MapAPI.MapLinkAddressFinder.City city, MapAPI.MapLinkAddressFinder.ResultRange resultRange, string token, System.AsyncCallback callback, object asyncState) {
            findPOIRequest inValue = new findPOIRequest();
            inValue.Body = new findPOIRequestBody();
            inValue.Body.name = name;
            inValue.Body.city = city;
            inValue.Body.resultRange = resultRange;
            inValue.Body.token = token;
            return ((AddressFinderSoap)(this)).BeginfindPOI(inValue, callback, asyncState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        findPOIResponse AddressFinderSoap.EndfindPOI(System.IAsyncResult result) {
            return base.Channel.EndfindPOI(result);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public MapAPI.MapLinkAddressFinder.POIInfo EndfindPOI(System.IAsyncResult result) {
            findPOIResponse retVal = ((AddressFinderSoap)(this)).EndfindPOI(result);
            return retVal.Body.findPOIResult;
        }
        
        private System.IAsyncResult OnBeginfindPOI(object[] inValues, System.AsyncCallback callback, object asyncState) {
            string name = ((string)(inValues[0]));
            MapAPI.MapLinkAddressFinder.City city = ((MapAPI.MapLinkAddressFinder.City)(inValues[1]));
            MapAPI.MapLinkAddressFinder.ResultRange resultRange = ((MapAPI.MapLinkAddressFinder.ResultRange)(inValues[2]));
            string token = ((string)(inValues[3]));
            return this.BeginfindPOI(name, city, resultRange, token, callback, asyncState);
        }
        
        private object[] OnEndfindPOI(System.IAsyncResult result) {
            MapAPI.MapLinkAddressFinder.POIInfo retVal = this.EndfindPOI(result);
            return new object[] {
                    retVal};
        }
        
        private void OnfindPOICompleted(object state) {
            if ((this.findPOICompleted != null)) {
                System.ServiceModel.ClientBase<AddressFinderSoap>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<AddressFinderSoap>.InvokeAsyncCompletedEventArgs)(state));
                this.findPOICompleted(this, new findPOICompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        public void findPOIAsync(string name, MapAPI.MapLinkAddressFinder.City city, MapAPI.MapLinkAddressFinder.ResultRange resultRange, string token) {
            this.findPOIAsync(name, city, resultRange, token, null);
        }
        
        public void findPOIAsync(string name, MapAPI.MapLinkAddressFinder.City city, MapAPI.MapLinkAddressFinder.ResultRange resultRange, string token, object userState) {
            if ((this.onBeginfindPOIDelegate == null)) {
                this.onBeginfindPOIDelegate = new System.ServiceModel.ClientBase<AddressFinderSoap>.BeginOperationDelegate(this.OnBeginfindPOI);
            }
            if ((this.onEndfindPOIDelegate == null)) {
                this.onEndfindPOIDelegate = new System.ServiceModel.ClientBase<AddressFinderSoap>.EndOperationDelegate(this.OnEndfindPOI);
            }
            if ((this.onfindPOICompletedDelegate == null)) {
                this.onfindPOICompletedDelegate = new System.Threading.SendOrPostCallback(this.OnfindPOICompleted);
            }
            base.InvokeAsync(this.onBeginfindPOIDelegate, new object[] {
                        name,
                        city,
                        resultRange,
                        token}, this.onEndfindPOIDelegate, this.onfindPOICompletedDelegate, userState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        findAddressResponse AddressFinderSoap.findAddress(findAddressRequest request) {
            return base.Channel.findAddress(request);
        }
        
        public MapAPI.MapLinkAddressFinder.AddressInfo findAddress(MapAPI.MapLinkAddressFinder.Address address, MapAPI.MapLinkAddressFinder.AddressOptions ao, string token) {
            findAddressRequest inValue = new findAddressRequest();
            inValue.Body = new findAddressRequestBody();
            inValue.Body.address = address;
            inValue.Body.ao = ao;
            inValue.Body.token = token;
            findAddressResponse retVal = ((AddressFinderSoap)(this)).findAddress(inValue);
            return retVal.Body.findAddressResult;
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        System.IAsyncResult AddressFinderSoap.BeginfindAddress(findAddressRequest request, System.AsyncCallback callback, object asyncState) {
            return base.Channel.BeginfindAddress(request, callback, asyncState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginfindAddress(MapAPI.MapLinkAddressFinder.Address address, MapAPI.MapLinkAddressFinder.AddressOptions ao, string token, System.AsyncCallback callback, object asyncState) {
            findAddressRequest inValue = new findAddressRequest();
            inValue.Body = new findAddressRequestBody();
            inValue.Body.address = address;
            inValue.Body.ao = ao;
            inValue.Body.token = token;
            return ((AddressFinderSoap)(this)).BeginfindAddress(inValue, callback, asyncState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        findAddressResponse AddressFinderSoap.EndfindAddress(System.IAsyncResult result) {
            return base.Channel.EndfindAddress(result);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public MapAPI.MapLinkAddressFinder.AddressInfo EndfindAddress(System.IAsyncResult result) {
            findAddressResponse retVal = ((AddressFinderSoap)(this)).EndfindAddress(result);
            return retVal.Body.findAddressResult;
        }
        
        private System.IAsyncResult OnBeginfindAddress(object[] inValues, System.AsyncCallback callback, object asyncState) {
            MapAPI.MapLinkAddressFinder.Address address = ((MapAPI.MapLinkAddressFinder.Address)(inValues[0]));
            MapAPI.MapLinkAddressFinder.AddressOptions ao = ((MapAPI.MapLinkAddressFinder.AddressOptions)(inValues[1]));
            string token = ((string)(inValues[2]));
            return this.BeginfindAddress(address, ao, token, callback, asyncState);
        }
        
        private object[] OnEndfindAddress(System.IAsyncResult result) {
            MapAPI.MapLinkAddressFinder.AddressInfo retVal = this.EndfindAddress(result);
            return new object[] {
                    retVal};
        }
        
        private void OnfindAddressCompleted(object state) {
            if ((this.findAddressCompleted != null)) {
                System.ServiceModel.ClientBase<AddressFinderSoap>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<AddressFinderSoap>.InvokeAsyncCompletedEventArgs)(state));
                this.findAddressCompleted(this, new findAddressCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        public void findAddressAsync(MapAPI.MapLinkAddressFinder.Address address, MapAPI.MapLinkAddressFinder.AddressOptions ao, string token) {
            this.findAddressAsync(address, ao, token, null);
        }
        
        public void findAddressAsync(MapAPI.MapLinkAddressFinder.Address address, MapAPI.MapLinkAddressFinder.AddressOptions ao, string token, object userState) {
            if ((this.onBeginfindAddressDelegate == null)) {
                this.onBeginfindAddressDelegate = new System.ServiceModel.ClientBase<AddressFinderSoap>.BeginOperationDelegate(this.OnBeginfindAddress);
            }
            if ((this.onEndfindAddressDelegate == null)) {
                this.onEndfindAddressDelegate = new System.ServiceModel.ClientBase<AddressFinderSoap>.EndOperationDelegate(this.OnEndfindAddress);
            }
            if ((this.onfindAddressCompletedDelegate == null)) {
                this.onfindAddressCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnfindAddressCompleted);
            }
            base.InvokeAsync(this.onBeginfindAddressDelegate, new object[] {
                        address,
                        ao,
                        token}, this.onEndfindAddressDelegate, this.onfindAddressCompletedDelegate, userState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        findRoadResponse AddressFinderSoap.findRoad(findRoadRequest request) {
            return base.Channel.findRoad(request);
        }
        
        public MapAPI.MapLinkAddressFinder.RoadInfo findRoad(MapAPI.MapLinkAddressFinder.Road road, string token) {
            findRoadRequest inValue = new findRoadRequest();
            inValue.Body = new findRoadRequestBody();
            inValue.Body.road = road;
            inValue.Body.token = token;
            findRoadResponse retVal = ((AddressFinderSoap)(this)).findRoad(inValue);
            return retVal.Body.findRoadResult;
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        System.IAsyncResult AddressFinderSoap.BeginfindRoad(findRoadRequest request, System.AsyncCallback callback, object asyncState) {
            return base.Channel.BeginfindRoad(request, callback, asyncState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginfindRoad(MapAPI.MapLinkAddressFinder.Road road, string token, System.AsyncCallback callback, object asyncState) {
            findRoadRequest inValue = new findRoadRequest();
            inValue.Body = new findRoadRequestBody();
            inValue.Body.road = road;
            inValue.Body.token = token;
            return ((AddressFinderSoap)(this)).BeginfindRoad(inValue, callback, asyncState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        findRoadResponse AddressFinderSoap.EndfindRoad(System.IAsyncResult result) {
            return base.Channel.EndfindRoad(result);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public MapAPI.MapLinkAddressFinder.RoadInfo EndfindRoad(System.IAsyncResult result) {
            findRoadResponse retVal = ((AddressFinderSoap)(this)).EndfindRoad(result);
            return retVal.Body.findRoadResult;
        }
        
        private System.IAsyncResult OnBeginfindRoad(object[] inValues, System.AsyncCallback callback, object asyncState) {
            MapAPI.MapLinkAddressFinder.Road road = ((MapAPI.MapLinkAddressFinder.Road)(inValues[0]));
            string token = ((string)(inValues[1]));
            return this.BeginfindRoad(road, token, callback, asyncState);
        }
        
        private object[] OnEndfindRoad(System.IAsyncResult result) {
            MapAPI.MapLinkAddressFinder.RoadInfo retVal = this.EndfindRoad(result);
            return new object[] {
                    retVal};
        }
        
        private void OnfindRoadCompleted(object state) {
            if ((this.findRoadCompleted != null)) {
                System.ServiceModel.ClientBase<AddressFinderSoap>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<AddressFinderSoap>.InvokeAsyncCompletedEventArgs)(state));
                this.findRoadCompleted(this, new findRoadCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        public void findRoadAsync(MapAPI.MapLinkAddressFinder.Road road, string token) {
            this.findRoadAsync(road, token, null);
        }
        
        public void findRoadAsync(MapAPI.MapLinkAddressFinder.Road road, string token, object userState) {
            if ((this.onBeginfindRoadDelegate == null)) {
                this.onBeginfindRoadDelegate = new System.ServiceModel.ClientBase<AddressFinderSoap>.BeginOperationDelegate(this.OnBeginfindRoad);
            }
            if ((this.onEndfindRoadDelegate == null)) {
                this.onEndfindRoadDelegate = new System.ServiceModel.ClientBase<AddressFinderSoap>.EndOperationDelegate(this.OnEndfindRoad);
            }
            if ((this.onfindRoadCompletedDelegate == null)) {
                this.onfindRoadCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnfindRoadCompleted);
            }
            base.InvokeAsync(this.onBeginfindRoadDelegate, new object[] {
                        road,
                        token}, this.onEndfindRoadDelegate, this.onfindRoadCompletedDelegate, userState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        findDistrictResponse AddressFinderSoap.findDistrict(findDistrictRequest request) {
            return base.Channel.findDistrict(request);
        }
        
        public MapAPI.MapLinkAddressFinder.DistrictInfo findDistrict(MapAPI.MapLinkAddressFinder.District district, MapAPI.MapLinkAddressFinder.ResultRange rr, string token) {
            findDistrictRequest inValue = new findDistrictRequest();
            inValue.Body = new findDistrictRequestBody();
            inValue.Body.district = district;
            inValue.Body.rr = rr;
            inValue.Body.token = token;
            findDistrictResponse retVal = ((AddressFinderSoap)(this)).findDistrict(inValue);
            return retVal.Body.findDistrictResult;
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        System.IAsyncResult AddressFinderSoap.BeginfindDistrict(findDistrictRequest request, System.AsyncCallback callback, object asyncState) {
            return base.Channel.BeginfindDistrict(request, callback, asyncState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginfindDistrict(MapAPI.MapLinkAddressFinder.District district, MapAPI.MapLinkAddressFinder.ResultRange rr, string token, System.AsyncCallback callback, object asyncState) {
            findDistrictRequest inValue = new findDistrictRequest();
            inValue.Body = new findDistrictRequestBody();
            inValue.Body.district = district;
            inValue.Body.rr = rr;
            inValue.Body.token = token;
            return ((AddressFinderSoap)(this)).BeginfindDistrict(inValue, callback, asyncState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        findDistrictResponse AddressFinderSoap.EndfindDistrict(System.IAsyncResult result) {
            return base.Channel.EndfindDistrict(result);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public MapAPI.MapLinkAddressFinder.DistrictInfo EndfindDistrict(System.IAsyncResult result) {
            findDistrictResponse retVal = ((AddressFinderSoap)(this)).EndfindDistrict(result);
            return retVal.Body.findDistrictResult;
        }
        
        private System.IAsyncResult OnBeginfindDistrict(object[] inValues, System.AsyncCallback callback, object asyncState) {
            MapAPI.MapLinkAddressFinder.District district = ((MapAPI.MapLinkAddressFinder.District)(inValues[0]));
            MapAPI.MapLinkAddressFinder.ResultRange rr = ((MapAPI.MapLinkAddressFinder.ResultRange)(inValues[1]));
            string token = ((string)(inValues[2]));
            return this.BeginfindDistrict(district, rr, token, callback, asyncState);
        }
        
        private object[] OnEndfindDistrict(System.IAsyncResult result) {
            MapAPI.MapLinkAddressFinder.DistrictInfo retVal = this.EndfindDistrict(result);
            return new object[] {
                    retVal};
        }
        
        private void OnfindDistrictCompleted(object state) {
            if ((this.findDistrictCompleted != null)) {
                System.ServiceModel.ClientBase<AddressFinderSoap>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<AddressFinderSoap>.InvokeAsyncCompletedEventArgs)(state));
                this.findDistrictCompleted(this, new findDistrictCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        public void findDistrictAsync(MapAPI.MapLinkAddressFinder.District district, MapAPI.MapLinkAddressFinder.ResultRange rr, string token) {
            this.findDistrictAsync(district, rr, token, null);
        }
        
        public void findDistrictAsync(MapAPI.MapLinkAddressFinder.District district, MapAPI.MapLinkAddressFinder.ResultRange rr, string token, object userState) {
            if ((this.onBeginfindDistrictDelegate == null)) {
                this.onBeginfindDistrictDelegate = new System.ServiceModel.ClientBase<AddressFinderSoap>.BeginOperationDelegate(this.OnBeginfindDistrict);
            }
            if ((this.onEndfindDistrictDelegate == null)) {
                this.onEndfindDistrictDelegate = new System.ServiceModel.ClientBase<AddressFinderSoap>.EndOperationDelegate(this.OnEndfindDistrict);
            }
            if ((this.onfindDistrictCompletedDelegate == null)) {
                this.onfindDistrictCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnfindDistrictCompleted);
            }
            base.InvokeAsync(this.onBeginfindDistrictDelegate, new object[] {
                        district,
                        rr,
                        token}, this.onEndfindDistrictDelegate, this.onfindDistrictCompletedDelegate, userState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        getAddressResponse AddressFinderSoap.getAddress(getAddressRequest request) {
            return base.Channel.getAddress(request);
        }
        
        public MapAPI.MapLinkAddressFinder.AddressLocation getAddress(MapAPI.MapLinkAddressFinder.Point point, string token, double tolerance) {
            getAddressRequest inValue = new getAddressRequest();
            inValue.Body = new getAddressRequestBody();
            inValue.Body.point = point;
            inValue.Body.token = token;
            inValue.Body.tolerance = tolerance;
            getAddressResponse retVal = ((AddressFinderSoap)(this)).getAddress(inValue);
            return retVal.Body.getAddressResult;
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        System.IAsyncResult AddressFinderSoap.BegingetAddress(getAddressRequest request, System.AsyncCallback callback, object asyncState) {
            return base.Channel.BegingetAddress(request, callback, asyncState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BegingetAddress(MapAPI.MapLinkAddressFinder.Point point, string token, double tolerance, System.AsyncCallback callback, object asyncState) {
            getAddressRequest inValue = new getAddressRequest();
            inValue.Body = new getAddressRequestBody();
            inValue.Body.point = point;
            inValue.Body.token = token;
            inValue.Body.tolerance = tolerance;
            return ((AddressFinderSoap)(this)).BegingetAddress(inValue, callback, asyncState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        getAddressResponse AddressFinderSoap.EndgetAddress(System.IAsyncResult result) {
            return base.Channel.EndgetAddress(result);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public MapAPI.MapLinkAddressFinder.AddressLocation EndgetAddress(System.IAsyncResult result) {
            getAddressResponse retVal = ((AddressFinderSoap)(this)).EndgetAddress(result);
            return retVal.Body.getAddressResult;
        }
        
        private System.IAsyncResult OnBegingetAddress(object[] inValues, System.AsyncCallback callback, object asyncState) {
            MapAPI.MapLinkAddressFinder.Point point = ((MapAPI.MapLinkAddressFinder.Point)(inValues[0]));
            string token = ((string)(inValues[1]));
            double tolerance = ((double)(inValues[2]));
            return this.BegingetAddress(point, token, tolerance, callback, asyncState);
        }
        
        private object[] OnEndgetAddress(System.IAsyncResult result) {
            MapAPI.MapLinkAddressFinder.AddressLocation retVal = this.EndgetAddress(result);
            return new object[] {
                    retVal};
        }
        
        private void OngetAddressCompleted(object state) {
            if ((this.getAddressCompleted != null)) {
                System.ServiceModel.ClientBase<AddressFinderSoap>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<AddressFinderSoap>.InvokeAsyncCompletedEventArgs)(state));
                this.getAddressCompleted(this, new getAddressCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        public void getAddressAsync(MapAPI.MapLinkAddressFinder.Point point, string token, double tolerance) {
            this.getAddressAsync(point, token, tolerance, null);
        }
        
        public void getAddressAsync(MapAPI.MapLinkAddressFinder.Point point, string token, double tolerance, object userState) {
            if ((this.onBegingetAddressDelegate == null)) {
                this.onBegingetAddressDelegate = new System.ServiceModel.ClientBase<AddressFinderSoap>.BeginOperationDelegate(this.OnBegingetAddress);
            }
            if ((this.onEndgetAddressDelegate == null)) {
                this.onEndgetAddressDelegate = new System.ServiceModel.ClientBase<AddressFinderSoap>.EndOperationDelegate(this.OnEndgetAddress);
            }
            if ((this.ongetAddressCompletedDelegate == null)) {
                this.ongetAddressCompletedDelegate = new System.Threading.SendOrPostCallback(this.OngetAddressCompleted);
            }
            base.InvokeAsync(this.onBegingetAddressDelegate, new object[] {
                        point,
                        token,
                        tolerance}, this.onEndgetAddressDelegate, this.ongetAddressCompletedDelegate, userState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        getXYResponse AddressFinderSoap.getXY(getXYRequest request) {
            return base.Channel.getXY(request);
        }
        
        public MapAPI.MapLinkAddressFinder.Point getXY(MapAPI.MapLinkAddressFinder.Address address, string token) {
            getXYRequest inValue = new getXYRequest();
            inValue.Body = new getXYRequestBody();
            inValue.Body.address = address;
            inValue.Body.token = token;
            getXYResponse retVal = ((AddressFinderSoap)(this)).getXY(inValue);
            return retVal.Body.getXYResult;
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        System.IAsyncResult AddressFinderSoap.BegingetXY(getXYRequest request, System.AsyncCallback callback, object asyncState) {
            return base.Channel.BegingetXY(request, callback, asyncState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BegingetXY(MapAPI.MapLinkAddressFinder.Address address, string token, System.AsyncCallback callback, object asyncState) {
            getXYRequest inValue = new getXYRequest();
            inValue.Body = new getXYRequestBody();
            inValue.Body.address = address;
            inValue.Body.token = token;
            return ((AddressFinderSoap)(this)).BegingetXY(inValue, callback, asyncState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        getXYResponse AddressFinderSoap.EndgetXY(System.IAsyncResult result) {
            return base.Channel.EndgetXY(result);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public MapAPI.MapLinkAddressFinder.Point EndgetXY(System.IAsyncResult result) {
            getXYResponse retVal = ((AddressFinderSoap)(this)).EndgetXY(result);
            return retVal.Body.getXYResult;
        }
        
        private System.IAsyncResult OnBegingetXY(object[] inValues, System.AsyncCallback callback, object asyncState) {
            MapAPI.MapLinkAddressFinder.Address address = ((MapAPI.MapLinkAddressFinder.Address)(inValues[0]));
            string token = ((string)(inValues[1]));
            return this.BegingetXY(address, token, callback, asyncState);
        }
        
        private object[] OnEndgetXY(System.IAsyncResult result) {
            MapAPI.MapLinkAddressFinder.Point retVal = this.EndgetXY(result);
            return new object[] {
                    retVal};
        }
        
        private void OngetXYCompleted(object state) {
            if ((this.getXYCompleted != null)) {
                System.ServiceModel.ClientBase<AddressFinderSoap>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<AddressFinderSoap>.InvokeAsyncCompletedEventArgs)(state));
                this.getXYCompleted(this, new getXYCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        public void getXYAsync(MapAPI.MapLinkAddressFinder.Address address, string token) {
            this.getXYAsync(address, token, null);
        }
        
        public void getXYAsync(MapAPI.MapLinkAddressFinder.Address address, string token, object userState) {
            if ((this.onBegingetXYDelegate == null)) {
                this.onBegingetXYDelegate = new System.ServiceModel.ClientBase<AddressFinderSoap>.BeginOperationDelegate(this.OnBegingetXY);
            }
            if ((this.onEndgetXYDelegate == null)) {
                this.onEndgetXYDelegate = new System.ServiceModel.ClientBase<AddressFinderSoap>.EndOperationDelegate(this.OnEndgetXY);
            }
            if ((this.ongetXYCompletedDelegate == null)) {
                this.ongetXYCompletedDelegate = new System.Threading.SendOrPostCallback(this.OngetXYCompleted);
            }
            base.InvokeAsync(this.onBegingetXYDelegate, new object[] {
                        address,
                        token}, this.onEndgetXYDelegate, this.ongetXYCompletedDelegate, userState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        getRoadXYResponse AddressFinderSoap.getRoadXY(getRoadXYRequest request) {
            return base.Channel.getRoadXY(request);
        }
        
        public MapAPI.MapLinkAddressFinder.Point getRoadXY(MapAPI.MapLinkAddressFinder.Road road, string token) {
            getRoadXYRequest inValue = new getRoadXYRequest();
            inValue.Body = new getRoadXYRequestBody();
            inValue.Body.road = road;
            inValue.Body.token = token;
            getRoadXYResponse retVal = ((AddressFinderSoap)(this)).getRoadXY(inValue);
            return retVal.Body.getRoadXYResult;
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        System.IAsyncResult AddressFinderSoap.BegingetRoadXY(getRoadXYRequest request, System.AsyncCallback callback, object asyncState) {
            return base.Channel.BegingetRoadXY(request, callback, asyncState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BegingetRoadXY(MapAPI.MapLinkAddressFinder.Road road, string token, System.AsyncCallback callback, object asyncState) {
            getRoadXYRequest inValue = new getRoadXYRequest();
            inValue.Body = new getRoadXYRequestBody();
            inValue.Body.road = road;
            inValue.Body.token = token;
            return ((AddressFinderSoap)(this)).BegingetRoadXY(inValue, callback, asyncState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        getRoadXYResponse AddressFinderSoap.EndgetRoadXY(System.IAsyncResult result) {
            return base.Channel.EndgetRoadXY(result);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public MapAPI.MapLinkAddressFinder.Point EndgetRoadXY(System.IAsyncResult result) {
            getRoadXYResponse retVal = ((AddressFinderSoap)(this)).EndgetRoadXY(result);
            return retVal.Body.getRoadXYResult;
        }
        
        private System.IAsyncResult OnBegingetRoadXY(object[] inValues, System.AsyncCallback callback, object asyncState) {
            MapAPI.MapLinkAddressFinder.Road road = ((MapAPI.MapLinkAddressFinder.Road)(inValues[0]));
            string token = ((string)(inValues[1]));
            return this.BegingetRoadXY(road, token, callback, asyncState);
        }
        
        private object[] OnEndgetRoadXY(System.IAsyncResult result) {
            MapAPI.MapLinkAddressFinder.Point retVal = this.EndgetRoadXY(result);
            return new object[] {
                    retVal};
        }
        
        private void OngetRoadXYCompleted(object state) {
            if ((this.getRoadXYCompleted != null)) {
                System.ServiceModel.ClientBase<AddressFinderSoap>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<AddressFinderSoap>.InvokeAsyncCompletedEventArgs)(state));
                this.getRoadXYCompleted(this, new getRoadXYCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        public void getRoadXYAsync(MapAPI.MapLinkAddressFinder.Road road, string token) {
            this.getRoadXYAsync(road, token, null);
        }
        
        public void getRoadXYAsync(MapAPI.MapLinkAddressFinder.Road road, string token, object userState) {
            if ((this.onBegingetRoadXYDelegate == null)) {
                this.onBegingetRoadXYDelegate = new System.ServiceModel.ClientBase<AddressFinderSoap>.BeginOperationDelegate(this.OnBegingetRoadXY);
            }
            if ((this.onEndgetRoadXYDelegate == null)) {
                this.onEndgetRoadXYDelegate = new System.ServiceModel.ClientBase<AddressFinderSoap>.EndOperationDelegate(this.OnEndgetRoadXY);
            }
            if ((this.ongetRoadXYCompletedDelegate == null)) {
                this.ongetRoadXYCompletedDelegate = new System.Threading.SendOrPostCallback(this.OngetRoadXYCompleted);
            }
            base.InvokeAsync(this.onBegingetRoadXYDelegate, new object[] {
                        road,
                        token}, this.onEndgetRoadXYDelegate, this.ongetRoadXYCompletedDelegate, userState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        getXYRadiusWithMapResponse AddressFinderSoap.getXYRadiusWithMap(getXYRadiusWithMapRequest request) {
            return base.Channel.getXYRadiusWithMap(request);
        }
        
        public MapAPI.MapLinkAddressFinder.MapInfo getXYRadiusWithMap(MapAPI.MapLinkAddressFinder.Address address, MapAPI.MapLinkAddressFinder.MapOptions mo, int radius, string token) {
            getXYRadiusWithMapRequest inValue = new getXYRadiusWithMapRequest();
            inValue.Body = new getXYRadiusWithMapRequestBody();
            inValue.Body.address = address;
            inValue.Body.mo = mo;
            inValue.Body.radius = radius;
            inValue.Body.token = token;
            getXYRadiusWithMapResponse retVal = ((AddressFinderSoap)(this)).getXYRadiusWithMap(inValue);
            return retVal.Body.getXYRadiusWithMapResult;
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        System.IAsyncResult AddressFinderSoap.BegingetXYRadiusWithMap(getXYRadiusWithMapRequest request, System.AsyncCallback callback, object asyncState) {
            return base.Channel.BegingetXYRadiusWithMap(request, callback, asyncState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BegingetXYRadiusWithMap(MapAPI.MapLinkAddressFinder.Address address, MapAPI.MapLinkAddressFinder.MapOptions mo, int radius, string token, System.AsyncCallback callback, object asyncState) {
            getXYRadiusWithMapRequest inValue = new getXYRadiusWithMapRequest();
            inValue.Body = new getXYRadiusWithMapRequestBody();
            inValue.Body.address = address;
            inValue.Body.mo = mo;
            inValue.Body.radius = radius;
            inValue.Body.token = token;
            return ((AddressFinderSoap)(this)).BegingetXYRadiusWithMap(inValue, callback, asyncState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        getXYRadiusWithMapResponse AddressFinderSoap.EndgetXYRadiusWithMap(System.IAsyncResult result) {
            return base.Channel.EndgetXYRadiusWithMap(result);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public MapAPI.MapLinkAddressFinder.MapInfo EndgetXYRadiusWithMap(System.IAsyncResult result) {
            getXYRadiusWithMapResponse retVal = ((AddressFinderSoap)(this)).EndgetXYRadiusWithMap(result);
            return retVal.Body.getXYRadiusWithMapResult;
        }
        
        private System.IAsyncResult OnBegingetXYRadiusWithMap(object[] inValues, System.AsyncCallback callback, object asyncState) {
            MapAPI.MapLinkAddressFinder.Address address = ((MapAPI.MapLinkAddressFinder.Address)(inValues[0]));
            MapAPI.MapLinkAddressFinder.MapOptions mo = ((MapAPI.MapLinkAddressFinder.MapOptions)(inValues[1]));
            int radius = ((int)(inValues[2]));
            string token = ((string)(inValues[3]));
            return this.BegingetXYRadiusWithMap(address, mo, radius, token, callback, asyncState);
        }
        
        private object[] OnEndgetXYRadiusWithMap(System.IAsyncResult result) {
            MapAPI.MapLinkAddressFinder.MapInfo retVal = this.EndgetXYRadiusWithMap(result);
            return new object[] {
                    retVal};
        }
        
        private void OngetXYRadiusWithMapCompleted(object state) {
            if ((this.getXYRadiusWithMapCompleted != null)) {
                System.ServiceModel.ClientBase<AddressFinderSoap>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<AddressFinderSoap>.InvokeAsyncCompletedEventArgs)(state));
                this.getXYRadiusWithMapCompleted(this, new getXYRadiusWithMapCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        public void getXYRadiusWithMapAsync(MapAPI.MapLinkAddressFinder.Address address, MapAPI.MapLinkAddressFinder.MapOptions mo, int radius, string token) {
            this.getXYRadiusWithMapAsync(address, mo, radius, token, null);
        }
        
        public void getXYRadiusWithMapAsync(MapAPI.MapLinkAddressFinder.Address address, MapAPI.MapLinkAddressFinder.MapOptions mo, int radius, string token, object userState) {
            if ((this.onBegingetXYRadiusWithMapDelegate == null)) {
                this.onBegingetXYRadiusWithMapDelegate = new System.ServiceModel.ClientBase<AddressFinderSoap>.BeginOperationDelegate(this.OnBegingetXYRadiusWithMap);
            }
            if ((this.onEndgetXYRadiusWithMapDelegate == null)) {
                this.onEndgetXYRadiusWithMapDelegate = new System.ServiceModel.ClientBase<AddressFinderSoap>.EndOperationDelegate(this.OnEndgetXYRadiusWithMap);
            }
            if ((this.ongetXYRadiusWithMapCompletedDelegate == null)) {
                this.ongetXYRadiusWithMapCompletedDelegate = new System.Threading.SendOrPostCallback(this.OngetXYRadiusWithMapCompleted);
            }
            base.InvokeAsync(this.onBegingetXYRadiusWithMapDelegate, new object[] {
                        address,
                        mo,
                        radius,
                        token}, this.onEndgetXYRadiusWithMapDelegate, this.ongetXYRadiusWithMapCompletedDelegate, userState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        findCityResponse AddressFinderSoap.findCity(findCityRequest request) {
            return base.Channel.findCity(request);
        }
        
        public MapAPI.MapLinkAddressFinder.CityLocationInfo findCity(MapAPI.MapLinkAddressFinder.City cidade, MapAPI.MapLinkAddressFinder.AddressOptions ao, string token) {
            findCityRequest inValue = new findCityRequest();
            inValue.Body = new findCityRequestBody();
            inValue.Body.cidade = cidade;
            inValue.Body.ao = ao;
            inValue.Body.token = token;
            findCityResponse retVal = ((AddressFinderSoap)(this)).findCity(inValue);
            return retVal.Body.findCityResult;
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        System.IAsyncResult AddressFinderSoap.BeginfindCity(findCityRequest request, System.AsyncCallback callback, object asyncState) {
            return base.Channel.BeginfindCity(request, callback, asyncState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginfindCity(MapAPI.MapLinkAddressFinder.City cidade, MapAPI.MapLinkAddressFinder.AddressOptions ao, string token, System.AsyncCallback callback, object asyncState) {
            findCityRequest inValue = new findCityRequest();
            inValue.Body = new findCityRequestBody();
            inValue.Body.cidade = cidade;
            inValue.Body.ao = ao;
            inValue.Body.token = token;
            return ((AddressFinderSoap)(this)).BeginfindCity(inValue, callback, asyncState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        findCityResponse AddressFinderSoap.EndfindCity(System.IAsyncResult result) {
            return base.Channel.EndfindCity(result);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public MapAPI.MapLinkAddressFinder.CityLocationInfo EndfindCity(System.IAsyncResult result) {
            findCityResponse retVal = ((AddressFinderSoap)(this)).EndfindCity(result);
            return retVal.Body.findCityResult;
        }
        
        private System.IAsyncResult OnBeginfindCity(object[] inValues, System.AsyncCallback callback, object asyncState) {
            MapAPI.MapLinkAddressFinder.City cidade = ((MapAPI.MapLinkAddressFinder.City)(inValues[0]));
            MapAPI.MapLinkAddressFinder.AddressOptions ao = ((MapAPI.MapLinkAddressFinder.AddressOptions)(inValues[1]));
            string token = ((string)(inValues[2]));
            return this.BeginfindCity(cidade, ao, token, callback, asyncState);
        }
        
        private object[] OnEndfindCity(System.IAsyncResult result) {
            MapAPI.MapLinkAddressFinder.CityLocationInfo retVal = this.EndfindCity(result);
            return new object[] {
                    retVal};
        }
        
        private void OnfindCityCompleted(object state) {
            if ((this.findCityCompleted != null)) {
                System.ServiceModel.ClientBase<AddressFinderSoap>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<AddressFinderSoap>.InvokeAsyncCompletedEventArgs)(state));
                this.findCityCompleted(this, new findCityCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        public void findCityAsync(MapAPI.MapLinkAddressFinder.City cidade, MapAPI.MapLinkAddressFinder.AddressOptions ao, string token) {
            this.findCityAsync(cidade, ao, token, null);
        }
        
        public void findCityAsync(MapAPI.MapLinkAddressFinder.City cidade, MapAPI.MapLinkAddressFinder.AddressOptions ao, string token, object userState) {
            if ((this.onBeginfindCityDelegate == null)) {
                this.onBeginfindCityDelegate = new System.ServiceModel.ClientBase<AddressFinderSoap>.BeginOperationDelegate(this.OnBeginfindCity);
            }
            if ((this.onEndfindCityDelegate == null)) {
                this.onEndfindCityDelegate = new System.ServiceModel.ClientBase<AddressFinderSoap>.EndOperationDelegate(this.OnEndfindCity);
            }
            if ((this.onfindCityCompletedDelegate == null)) {
                this.onfindCityCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnfindCityCompleted);
            }
            base.InvokeAsync(this.onBeginfindCityDelegate, new object[] {
                        cidade,
                        ao,
                        token}, this.onEndfindCityDelegate, this.onfindCityCompletedDelegate, userState);
        }
    }
}
