#!/bin/bash
# Builds the whole product (every part and every test project) and runs each test
# assembly with the xunit console runner under Mono and Xvfb.
# Ends with the line "N passed, N failed"; exits non-zero when a test fails.
cd "$(dirname "$0")/.."
export MONO_IOMAP=all
for p in 00*/src/*.vbproj tests/*/*.vbproj; do
    dotnet build "$p" -nologo -v q || { echo "build failed: $p"; echo "0 passed, 1 failed"; exit 1; }
done
# The runner is copied beside each test assembly, so that Application.StartupPath is the
# program's folder there, as it is when the program runs.
runner=$(ls -d ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48)
passed=0; failed=0
for p in tests/*/*.vbproj; do
    name=$(basename "$p" .vbproj)
    dll=$(dirname "$p")/bin/Debug/net48/$name.dll
    out=$(mktemp)
    cp -n "$runner"/* "$(dirname "$dll")/"
    (cd "$(dirname "$dll")" && timeout 1200 xvfb-run -a -s "-screen 0 1280x1024x24" mono xunit.console.exe "$name.dll" -noshadow -parallel none) 2>&1 | tee "$out"
    line=$(grep -E "^ +$name +Total:" "$out")
    if [ -z "$line" ]; then failed=$((failed + 1)); continue; fi
    total=$(sed -E 's/.*Total: ([0-9]+).*/\1/' <<< "$line")
    bad=$(sed -E 's/.*Errors: ([0-9]+), Failed: ([0-9]+).*/\1+\2/' <<< "$line")
    failed=$((failed + bad)); passed=$((passed + total - bad))
    rm -f "$out"
done
echo "$passed passed, $failed failed"
[ "$failed" -eq 0 ]
