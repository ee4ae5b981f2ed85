#!/usr/bin/env bash
# Builds the site and serves it at http://127.0.0.1:8080/faq.aspx: Mono's FastCGI host behind nginx.
# Ctrl-C (or a kill of this process tree) ends both servers.
set -e
here=$(cd "$(dirname "$0")" && pwd)
dotnet build "$here/src/App.vbproj"
prefix=$(mktemp -d)
mkdir -p "$prefix/logs" "$prefix/tmp"
ln -s "$here/src" "$prefix/html"
fastcgi-mono-server4 --applications=/:"$here/src" --socket=tcp:127.0.0.1:9000 &
server=$!
trap 'kill $server; rm -rf "$prefix"' EXIT
nginx -p "$prefix" -c "$here/nginx.conf" -e stderr
