#!/usr/bin/env bash
# Installs what the page needs to build, run and be tested: Debian's Mono, its FastCGI server,
# nginx, SQLite's shell and the resource compiler; then the NuGet and npm packages.
set -euo pipefail
root=$(cd "$(dirname "$0")" && pwd)
apt-get update -q
DEBIAN_FRONTEND=noninteractive apt-get install -y -q mono-complete mono-fastcgi-server4 nginx-light sqlite3 binutils-mingw-w64-x86-64 cpp
cd "$root"
npm ci
dotnet restore tests/AppTests/AppTests.vbproj
