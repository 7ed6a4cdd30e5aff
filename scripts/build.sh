#!/bin/bash
# Builds App.dll and the Telerik stand-in, and lays out the web root in build/www.
# jQuery 1.9.1 on npm holds only its unbuilt sources, so 1.12.4 (the same 1.x API) is served under the name the page loads.
set -e
cd "$(dirname "$0")/.."
www=build/www
dotnet build src/App.vbproj -nologo -v q -o $www/bin
cp src/web.config src/Global.asax $www/
mkdir -p $www/App_JScript $www/images/logos $www/mobile/images
npm install --no-audit --no-fund --silent
cp node_modules/jquery/dist/jquery.min.js $www/App_JScript/jquery-1.9.1.min.js
cp node_modules/ace-builds/src-min-noconflict/{ace.js,mode-powershell.js} $www/App_JScript/
