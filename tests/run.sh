#!/usr/bin/env bash
# Builds the library, its stand-ins and the tests, then runs the tests under Mono.
# Installs the Debian packages the tests need where they are missing.
set -u
cd "$(dirname "$0")/.."
need=""
command -v mono >/dev/null || need="$need mono-complete"
command -v openssl >/dev/null || need="$need openssl"
dpkg -s libmono-sqlite4.0-cil >/dev/null 2>&1 || need="$need libmono-sqlite4.0-cil"
dpkg -s libsqlite3-0 >/dev/null 2>&1 || need="$need libsqlite3-0"
command -v slapd >/dev/null || [ -x /usr/sbin/slapd ] || need="$need slapd ldap-utils"
if [ -n "$need" ]; then
  apt-get update -q && DEBIAN_FRONTEND=noninteractive apt-get install -y -q $need || exit 1
fi
dotnet build tests/SelviRexModulesInterfacesZUGFeRD.Tests.vbproj -c Release -nologo -v q || exit 1
dotnet build example/Example.vbproj -c Release -nologo -v q || exit 1
packages=$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')
out=$(mktemp)
MONO_IOMAP=all mono "$packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" \
  tests/bin/Release/net48/SelviRexModulesInterfacesZUGFeRD.Tests.dll -noshadow >"$out" 2>&1
# A slapd left behind by a runner that died would hold a pipe open; it writes into the file instead.
pkill -f "/selvirex-slapd-" 2>/dev/null
cat "$out"
summary=$(grep -E 'Total: [0-9]+' "$out" | tail -n 1)
total=$(echo "$summary" | sed -E 's/.*Total: ([0-9]+).*/\1/')
failed=$(echo "$summary" | sed -E 's/.*Failed: ([0-9]+).*/\1/')
errors=$(echo "$summary" | sed -E 's/.*Errors: ([0-9]+).*/\1/')
skipped=$(echo "$summary" | sed -E 's/.*Skipped: ([0-9]+).*/\1/')
[ -n "$summary" ] || { total=0; failed=0; errors=1; skipped=0; }
echo "$((total - failed - skipped)) passed, $((failed + errors)) failed"
[ "$((failed + errors))" -eq 0 ] && [ "$total" -gt 0 ]
